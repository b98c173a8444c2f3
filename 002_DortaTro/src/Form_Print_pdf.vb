''' <summary>
''' Lets the user pick print or PDF output for initial and finished tables. Each choice sets the
''' shared flag int_Rep_IMP_0_Or_PDF_1 (0 for print, 1 for PDF) and then opens a child form with
''' ShowDialog, disposing it once it closes.
''' </summary>
Public Class Form_Print_pdf


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnuler.Click
        Me.Close()
    End Sub


    Private Sub ButtonSortiePDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSortiePDF.Click
        int_Rep_IMP_0_Or_PDF_1 = 1
        Dim f As New FormPathsExport
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub ButtonImpDossier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImpDossier.Click
        int_Rep_IMP_0_Or_PDF_1 = 0
        FolderBrowserDialog1.SelectedPath = strPathDesSortiesChp
        ' The dialog opens at the last saved folder. Only on OK is the new folder saved to
        ' strPathDesSortiesChp and the DerPath registry value before FormSortiesPDF opens, so
        ' cancelling changes neither.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strPathDesSortiesChp = FolderBrowserDialog1.SelectedPath
            My.Computer.Registry.SetValue(MonRegistre, "DerPath", strPathDesSortiesChp, Microsoft.Win32.RegistryValueKind.String)
            Dim f As New FormSortiesPDF
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub


    Private Sub Form_Print_pdf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s() As String
        ' Both print buttons use only the first space-separated word of entry 298; if the entry
        ' has no space, s(0) is the whole entry.
        s = Split(TabLangCur(298), " ")
        LabelTableauxInitiaux.Text = TabLangCur(299)
        ButtonTabInit.Text = s(0)

        ButtonImpDossier.Text = s(0)

        LabelTableausTerminés.Text = TabLangCur(300)
        ButtonAnnuler.Text = TabLangCur(10)

    End Sub

    Private Sub ButtonTabInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTabInit.Click
        int_Rep_IMP_0_Or_PDF_1 = 0
        Dim f As New FormChpForPrint
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub ButtonSortiePDFintit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSortiePDFintit.Click
        int_Rep_IMP_0_Or_PDF_1 = 1
        Dim f As New FormChpForPrint
        f.ShowDialog()
        f.Dispose()
    End Sub

End Class
