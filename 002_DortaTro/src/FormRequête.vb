' Shows a dialog where the user sets the competition title, category name and discipline before
' returning to the calling form. On load, fields come from the shared gTab slots or, when those
' are blank, from registry defaults or the category file name. OK writes the choices back to gTab,
' the globals and the registry, then clears RetourAnnulé. Cancel only sets RetourAnnulé, so the
' caller can tell whether to use the values.
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

Public Class FormRequête

    Private Sub FormRequête_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub FormRequête_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            ' Enter acts as OK and Escape as Cancel, passing the key event arguments on as plain
            ' EventArgs.
            Case Keys.Enter : ButtonOK_Click(sender, e)

            Case Keys.Escape : ButtonAnnul_Click(sender, e)
        End Select

    End Sub
    Private Sub FormRequête_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim hh As String

        LabCat.Text = TabLangCur(63)
        LabTitre.Text = TabLangCur(73)
        LabType.Text = TabLangCur(167)

        ' Default "1" is used when the value is absent, and any unrecognised stored value also
        ' falls back to the first discipline.
        hh = My.Computer.Registry.GetValue(MonRegistre, "Discipline", "1")

        Select Case hh
            Case "1" : Me.RadioJudo1.Checked = True
            Case "2" : Me.RadioDuo2.Checked = True
            Case "3" : Me.RadioFighting3.Checked = True
            Case "4" : Me.RadioNewaza4.Checked = True
            Case Else : Me.RadioJudo1.Checked = True
        End Select

        ' Trim makes a whitespace-only title count as empty, so the registry title (default "Open
        ' ") is used and cached in gTab(0).
        If Trim(gTab(0)) = "" Then
            Me.TextBoxTitre.Text = My.Computer.Registry.GetValue(MonRegistre, "Title", "Open ")
            Title = TextBoxTitre.Text
            gTab(0) = Title
        Else
            Me.TextBoxTitre.Text = gTab(0)
        End If
        Me.Show()
        Me.TextBoxCat.Focus()

        If Trim(gTab(2)) = "" Then
            ' With no stored category, the name is the category file's name without its folder and
            ' extension.
            Me.TextBoxCat.Text = SansExt(System.IO.Path.GetFileName(gPthFichCat))

            NomCat = Me.TextBoxCat.Text
            gTab(2) = NomCat
        Else
            Me.TextBoxCat.Text = gTab(2)
            NomCat = gTab(2)
        End If


        Me.TextBoxTitre.Focus()
        Me.TextBoxTitre.SelectAll()

    End Sub
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        Dim Coche As Boolean

        Coche = True
        ' Select Case True runs the first checked radio's branch; if none is checked, gTab(5)
        ' keeps its earlier value and that is what is saved.
        Select Case Coche

            Case Me.RadioJudo1.Checked
                gTab(5) = "1"
                CompetitionType = "1"
            Case Me.RadioDuo2.Checked : gTab(5) = "2" : CompetitionType = "2"

            Case Me.RadioFighting3.Checked : gTab(5) = "3" : CompetitionType = "3"

            Case Me.RadioNewaza4.Checked : gTab(5) = "4" : CompetitionType = "4"

        End Select

        My.Computer.Registry.SetValue(MonRegistre, "Discipline", gTab(5), Microsoft.Win32.RegistryValueKind.String)

        Title = TextBoxTitre.Text
        NomCat = TextBoxCat.Text

        gTab(0) = Title
        My.Computer.Registry.SetValue(MonRegistre, "Title", Title, Microsoft.Win32.RegistryValueKind.String)

        gTab(2) = NomCat
        My.Computer.Registry.SetValue(MonRegistre, "NomCatPublic", Me.TextBoxCat.Text, Microsoft.Win32.RegistryValueKind.String)

        RetourAnnulé = False

        Me.Close()      'On retourne dans le formtitre
    End Sub

    Private Sub ButtonAnnul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnul.Click

        RetourAnnulé = True
        Me.Close()
    End Sub

    Private Sub TextBoxCat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCat.LostFocus
        ' BeginInvoke delays the focus move until the focus change finishes, so FocusOKSaufTitre
        ' can see whether the title box received focus.
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then Me.BeginInvoke(New MethodInvoker(AddressOf FocusOKSaufTitre))
    End Sub

    Private Sub FocusOKSaufTitre()
        If Me.IsDisposed OrElse Me.TextBoxTitre.Focused Then Return
        Me.ButtonOK.Focus()
    End Sub

    Private Sub TextBoxTitre_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTitre.KeyUp

        ' Enter in the title field moves on to the category field with its text selected.
        If e.KeyCode = Keys.Enter Then
            Me.TextBoxCat.Focus()
            Me.TextBoxCat.SelectAll()
        End If

    End Sub

End Class
