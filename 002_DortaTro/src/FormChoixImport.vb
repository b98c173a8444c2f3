''' <summary>
''' Lets the user pick an import mode and reports it through the shared intChoixImport value. The
''' values are 1 for the single import, 2 for the batch import, -1 for Cancel or Escape, and 0 for a
''' double-click on the form. Only the two import buttons save the grade checkbox state. Loading
''' restores that box from boolImportGrade and takes every caption from TabLangCur.
''' </summary>
Public Class FormChoixImport

#Region "Importation FFJDA"

    ' Importation XLS FFJDA
    Private Sub ButtonImportFFJDA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportFFJDA.Click
        intChoixImport = 1
        ValideCocheImportGrade()
        Me.Close()
    End Sub

    ' Importation XLS FFJDA en lot
    Private Sub ButtonImportFFJDALOT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportFFJDALOT.Click
        intChoixImport = 2
        ValideCocheImportGrade()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes the flag to the registry as "O" or "N" under MonRegistre so it persists, and also to
    ''' boolImportGrade for the current session. Cancel, Escape and double-click skip this, so they
    ''' leave both values unchanged.
    ''' </summary>
    Private Sub ValideCocheImportGrade()
        If CheckBox1.Checked = True Then
            My.Computer.Registry.SetValue(MonRegistre, "ImpChampGrade_O_N", "O", Microsoft.Win32.RegistryValueKind.String)
            boolImportGrade = True
        Else
            My.Computer.Registry.SetValue(MonRegistre, "ImpChampGrade_O_N", "N", Microsoft.Win32.RegistryValueKind.String)
            boolImportGrade = False
        End If
    End Sub
#End Region

#Region "Sortir de cette boite de dialogue"

    Private Sub FormChoixImport_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            intChoixImport = -1 'Annulé
            Me.Close()
        End If
    End Sub

#End Region

#Region "Chargement de la feuille"

    Private Sub FormChoixImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Select Case boolImportGrade
            Case False
                CheckBox1.Checked = False
            Case True
                CheckBox1.Checked = True
        End Select

        ButtonAnnuler.Text = TabLangCur(10)
        ButtonImportFFJDA.Text = TabLangCur(281)
        ButtonImportFFJDALOT.Text = TabLangCur(282)
        CheckBox1.Text = TabLangCur(313)  'Importation du grade

        Me.Show()
    End Sub

#End Region

    Private Sub ButtonAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnuler.Click
        intChoixImport = -1
        Me.Close()
    End Sub

    Private Sub FormChoixImport_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        ' Double-click closes with 0, which differs from both import modes and from the -1 used
        ' for cancelling.
        intChoixImport = 0
        Me.Close()
    End Sub

End Class
