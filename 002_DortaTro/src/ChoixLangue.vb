''' <summary>
''' Start-up form where the user picks a language. The choice is saved under
''' "DortaTroLang1fr2enOuCulture" as "1" for French, "2" for English, or a language file name without
''' its extension.
''' </summary>
Public Class ChoixLangue

    ''' <summary>
    ''' Lets the user choose French, English or a language file. The choice is kept in the registry
    ''' so the next start reloads it, and the main form opens once the choice is confirmed. Load
    ''' reads the saved value and falls back to English when a file cannot be loaded. The click
    ''' handlers switch TabLangCur through SetLang, ChargiFichierLangNomCultureDonnéEnParam or
    ''' ChangeLangue, then relabel the controls from it. RefreshLangue must run after the table
    ''' changes. Any value it writes to RadioAutreLang.Text must be set again afterwards, because it
    ''' resets that text.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Select Case True runs the first branch whose radio button is checked, in the order
        ' listed.
        Select Case True
            Case RadioFrançais.Checked
                SetLang(eLang.Fr)
                RefreshLangue()
                My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "1", Microsoft.Win32.RegistryValueKind.String)
            Case RadioEnglish.Checked
                SetLang(eLang.En)
                RefreshLangue()
                My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "2", Microsoft.Win32.RegistryValueKind.String)
            Case RadioAutreLang.Checked
                ' The button's current text is tried first as a file name. If that load succeeds,
                ' the registry value stays as it was. Only on failure does ChangeLangue run, and
                ' the file name is saved only when it returns True.
                If Not ChargiFichierLangNomCultureDonnéEnParam(RadioAutreLang.Text) Then
                    If ChangeLangue(TabLangCur) Then
                        Dim NomSansExt As String = My.Computer.FileSystem.GetName(strFichActuel)
                        NomSansExt = SansExt(NomSansExt)
                        My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", NomSansExt, Microsoft.Win32.RegistryValueKind.String)
                        RadioAutreLang.Text = NomSansExt
                    Else
                        ' English is set, saved and its radio button checked here.
                        SetLang(eLang.En)
                        My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "2", Microsoft.Win32.RegistryValueKind.String)
                        RadioEnglish.Checked = True
                    End If
                End If
            ' With no radio button checked, English is used for this session but nothing is
            ' written to the registry.
            Case Else
                SetLang(eLang.En)
                RadioEnglish.Checked = True
        End Select

        ' Form1 is shown before this form hides, so this form stays loaded but invisible.
        Dim F1 As New Form1
        F1.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ChangeLangue(TabLangCur) Then
            Dim NomSansExt As String = My.Computer.FileSystem.GetName(strFichActuel)
            NomSansExt = SansExt(NomSansExt)
            My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", NomSansExt, Microsoft.Win32.RegistryValueKind.String)
            RadioAutreLang.Checked = True
            RadioAutreLang.Text = NomSansExt
        Else
            SetLang(eLang.En)
            RefreshLangue()
            RadioEnglish.Checked = True
        End If
        ' These captions are rewritten because TabLangCur may have changed. RadioAutreLang keeps
        ' the file name set above rather than the table's label.
        Button2.Text = TabLangCur(eLibelLang.AutreLangue)
        RadioFrançais.Text = TabLangCur(eLibelLang.Français)
        RadioEnglish.Text = TabLangCur(eLibelLang.Anglais)
    End Sub

    Private Sub ChoixLangue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Any key press confirms the choice exactly as Button1 does, reusing its handler with the
        ' key event arguments.
        Button1_Click_1(sender, e)
    End Sub

    Private Sub ChoixLangue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The language folder defaults to the current directory and moves to its Lang subfolder
        ' only if that exists. The result is stored in the registry under PathDesLangues.
        Dim PathDesLangues As String = System.Environment.CurrentDirectory
        If My.Computer.FileSystem.DirectoryExists(PathDesLangues & "\Lang") Then
            PathDesLangues = PathDesLangues & "\Lang"
        End If
        ' French is loaded first as the starting table, and each branch below may replace it.
        SetLang(eLang.Fr)
        My.Computer.Registry.SetValue(MonRegistre, "PathDesLangues", PathDesLangues, Microsoft.Win32.RegistryValueKind.String)
        ' Returns "NoFich" when the value is missing. Any other value is tried as a saved file
        ' name, and falls to English below when it cannot be loaded.
        Dim FichLang As String = My.Computer.Registry.GetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "NoFich")
        Select Case FichLang
            Case "1"
                RadioFrançais.Checked = True
                SetLang(eLang.Fr)
                RefreshLangue()
            Case "2"
                RadioEnglish.Checked = True
                SetLang(eLang.En)
                RefreshLangue()
            Case Else
                ' A stored value other than "1" or "2" is treated as a file name, for example the
                ' "NoFich" default when nothing was saved yet.
                If ChargiFichierLangNomCultureDonnéEnParam(FichLang) Then
                    RefreshLangue()
                    RadioAutreLang.Checked = True
                    ' This assignment comes after RefreshLangue because that call resets this text
                    ' to the table's label.
                    RadioAutreLang.Text = FichLang
                Else
                    RadioEnglish.Checked = True
                    SetLang(eLang.En)
                    RefreshLangue()
                End If
        End Select
        Button1.Focus()
        ' This runs last so the stored upper bound matches the table finally chosen by the
        ' branches above.
        intLgTabLangCur = UBound(TabLangCur)
    End Sub

    Private Sub RefreshLangue()
        Label1.Text = "DortaTro " & TabLangCur(eLibelLang.version) & ": " & NumVersion & vbCrLf & TabLangCur(eLibelLang.Copyright)

        Label2.Text = TabLangCur(eLibelLang.AnnonceDortaTro)

        ' The announcement set just above is replaced at once by the saved user name, or "Essai"
        ' when that value is missing.
        Label2.Text = My.Computer.Registry.GetValue(MonRegistre, "NomUtilisateur", "Essai")
        ' A blank saved name falls back to the table's user-name label.
        If Trim(Label2.Text) = "" Then Label2.Text = TabLangCur(eLibelLang.NomUtilisateur)
        Button2.Text = TabLangCur(eLibelLang.AutreLangue)
        RadioFrançais.Text = TabLangCur(eLibelLang.Français)
        RadioEnglish.Text = TabLangCur(eLibelLang.Anglais)
        ' This overwrites any file name shown on the button, so callers restore it afterwards when
        ' needed.
        RadioAutreLang.Text = TabLangCur(eLibelLang.Autre)
    End Sub

    Private Sub RadioAutreLang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioAutreLang.Click
        ' Unlike Button1, a successful load here does not refresh Label1 or Label2.
        If ChargiFichierLangNomCultureDonnéEnParam(RadioAutreLang.Text) Then
            RadioAutreLang.Checked = True
        Else
            If ChangeLangue(TabLangCur) Then
                Dim NomSansExt As String = My.Computer.FileSystem.GetName(strFichActuel)
                NomSansExt = SansExt(NomSansExt)
                My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", NomSansExt, Microsoft.Win32.RegistryValueKind.String)
                RadioAutreLang.Checked = True
                RadioAutreLang.Text = NomSansExt
            Else
                SetLang(eLang.En)
                RadioEnglish.Checked = True
            End If
        End If
        Button2.Text = TabLangCur(eLibelLang.AutreLangue)
        RadioFrançais.Text = TabLangCur(eLibelLang.Français)
        RadioEnglish.Text = TabLangCur(eLibelLang.Anglais)
    End Sub

    Private Sub RadioEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioEnglish.Click
        SetLang(eLang.En)
        RefreshLangue()
        My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "2", Microsoft.Win32.RegistryValueKind.String)
        RefreshLangue()
    End Sub

    Private Sub RadioFrançais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioFrançais.Click
        SetLang(eLang.Fr)
        RefreshLangue()
        My.Computer.Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "1", Microsoft.Win32.RegistryValueKind.String)
        RefreshLangue()
    End Sub

End Class
