''' <summary>
''' The main window's menu of imports and outputs: the Excel imports (one category, or a batch of
''' category files), the prints and PDFs of many categories, the grade-championship report
''' texts, the choice of Word for the bracket documents and the keyboard help.
''' </summary>
Partial Public Class Form1
    Private WithEvents MenuSorties As ToolStripMenuItem
    Private WithEvents MenuImport As ToolStripMenuItem
    Private WithEvents MenuImportFFJDA As ToolStripMenuItem
    Private WithEvents MenuImportLot As ToolStripMenuItem
    Private WithEvents MenuPrintPdf As ToolStripMenuItem
    Private WithEvents MenuRGC As ToolStripMenuItem
    Private WithEvents MenuForceWord As ToolStripMenuItem
    Private WithEvents MenuAide As ToolStripMenuItem

    ' Once shown: the language table is then loaded (Form1_Load).
    Private Sub Form1_Sorties_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        boolForceWord = (My.Computer.Registry.GetValue(MonRegistre, "ForceWord", "N") = "O")
        ' The RGC report's header and footer as FormReqRGC last saved them.
        RGCText1 = My.Computer.Registry.GetValue(MonRegistre, "RGCText1", "") : RGCText2 = My.Computer.Registry.GetValue(MonRegistre, "RGCText2", "") : RGCText4 = My.Computer.Registry.GetValue(MonRegistre, "RGCText4", "")
        MenuSorties = New ToolStripMenuItem(TabLangCur(201))
        MenuImport = New ToolStripMenuItem(TabLangCur(101))
        MenuImportFFJDA = New ToolStripMenuItem(TabLangCur(102))
        MenuImportLot = New ToolStripMenuItem(TabLangCur(280))
        MenuPrintPdf = New ToolStripMenuItem(TabLangCur(301))
        MenuRGC = New ToolStripMenuItem(TabLangCur(251))
        MenuForceWord = New ToolStripMenuItem("Word") With {.CheckOnClick = True, .Checked = boolForceWord}
        MenuAide = New ToolStripMenuItem(TabLangCur(132) & " - " & TabLangCur(312))
        MenuSorties.DropDownItems.AddRange(New ToolStripItem() {MenuImport, MenuImportFFJDA, MenuImportLot, New ToolStripSeparator, MenuPrintPdf, MenuRGC, MenuForceWord, New ToolStripSeparator, MenuAide})
        MenuStrip1.Items.Insert(MenuStrip1.Items.IndexOf(MenuOptions), MenuSorties)
    End Sub

    ''' <summary>
    ''' Import of one category through Excel (FormFichExcel): the names found go into the open
    ''' category.
    ''' </summary>
    Private Sub MenuImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuImport.Click
        ImporteUneCatégorie(New FormFichExcel)
    End Sub

    ''' <summary>
    ''' The FFJDA imports (FormChoixImport): one category through the provider
    ''' (FormImportExcelFFJDA), or the batch (FormImportExelFFJDALOT).
    ''' </summary>
    Private Sub MenuImportFFJDA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuImportFFJDA.Click
        intChoixImport = -1
        Dim Choix As New FormChoixImport
        Choix.ShowDialog()
        Choix.Dispose()
        Select Case intChoixImport
            Case 1 : ImporteUneCatégorie(New FormImportExcelFFJDA)
            Case 2
                OuvreClassExcelLot()
                If NamF = "" Or NamF = "cancel" Then Exit Sub
                ImporteParLots(New FormImportExelFFJDALOT)
        End Select
    End Sub

    Private Sub ImporteUneCatégorie(ByVal Frm As Form)
        If gPthFichCat = "" Then MsgBox(TabLangCur(100)) : Exit Sub
        Array.Clear(ListeChoisie, 0, ListeChoisie.Length)
        ImportRéussi = False
        Frm.ShowDialog()
        Frm.Dispose()
        If Not ImportRéussi Then Exit Sub
        Dim n As Integer = 0
        For Each Nom In ListeChoisie
            If Nom IsNot Nothing AndAlso Trim(Nom) <> "" Then
                If n = 128 Then MsgBox(TabLangCur(105)) : Exit For
                If Not AjouteConcurrent(Nom) Then Exit For
                n += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Batch import through Excel (FormImportPCLOT): the workbook, then the folder, title,
    ''' discipline, draw and repechage (FormOptionsLot); one category file per code checked.
    ''' </summary>
    Private Sub MenuImportLot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuImportLot.Click
        MsgBox(TabLangCur(303), MsgBoxStyle.Information)
        OuvreClassExcelLot()
        If NamF = "" Or NamF = "cancel" Then Exit Sub
        Try
            xlApp = CreateObject("Excel.Application")
        Catch ex As Exception
            MsgBox(TabLangCur(129)) : Exit Sub
        End Try
        ImporteParLots(New FormImportPCLOT)
    End Sub

    Private Sub ImporteParLots(ByVal Frm As Form)
        Dim Opt As New FormOptionsLot
        If Opt.ShowDialog() <> DialogResult.OK Then Opt.Dispose() : FermeExcel() : Exit Sub
        Opt.Dispose()
        TabNomsFichiers_LOT = Nothing
        Frm.ShowDialog()
        Frm.Dispose()
        If TabNomsFichiers_LOT Is Nothing Then Exit Sub
        If MsgBox(TabLangCur(292) & " :" & vbCrLf & Join(TabNomsFichiers_LOT, vbCrLf) & vbCrLf & vbCrLf & TabLangCur(297), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                Process.Start(LotDossier)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub MenuPrintPdf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPrintPdf.Click
        Dim F As New Form_Print_pdf
        F.ShowDialog()
        F.Dispose()
    End Sub

    Private Sub MenuRGC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuRGC.Click
        Dim F As New FormReqRGC
        F.ShowDialog()
        F.Dispose()
    End Sub

    Private Sub MenuForceWord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuForceWord.Click
        boolForceWord = MenuForceWord.Checked
        My.Computer.Registry.SetValue(MonRegistre, "ForceWord", If(boolForceWord, "O", "N"), Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub MenuAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuAide.Click
        Dim F As New FormAideW
        F.ShowDialog()
        F.Dispose()
    End Sub
End Class
