''' <summary>
''' Lists the .CHP files of a folder the user picks, which is remembered in the registry under
''' "DerPath". Each file is shown with the count from intNcombattants, and the checked ones are sent
''' to ModReports.PrintCat for printing or PDF output. Load fills tabDeFichAvecPath in the same
''' order as the list items. ButtonOK strips the " nb= " suffix from each checked label and finds
''' the path again through strPathcomplet. idxTab and the array are shared state, so they must be
''' reset before Load runs again, as ButtonOK does when nothing is checked.
''' </summary>
Public Class FormChpForPrint
    Dim chkey As String, sFileName As String = ""
    Private tabDeFichAvecPath() As String
    Dim idxTab As Integer = -1
    Dim TbChp() As String


    Private Function intNcombattants(ByVal NomDuCHP As String) As Integer
        Dim tbLignes() As String
        Dim i As Integer

        Try
            tbLignes = IO.File.ReadAllLines(NomDuCHP)
        Catch ex As Exception
            MsgBox(Err.Description)
            Return 0
        End Try

        For i = 10 To 73
            If Trim(tbLignes(i)) = "" Then
                Return i - 10
            End If
        Next
        Return 64
    End Function


    Private Sub FormChpForPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nomFic As String

        'Gestion langues 
        Select Case ModSorties.int_Rep_IMP_0_Or_PDF_1
            Case 0
                ' Mid drops the last character of the language string before using it as the
                ' title.
                Me.Text = Mid(TabLangCur(298), 1, Len(TabLangCur(298)) - 1)
            Case 1
                Me.Text = TabLangCur(301)
        End Select

        'Gestion PathSlach
        chkey = My.Computer.Registry.GetValue(ModInit.MonRegistre, "DerPath", "NoPath")
        ' The registry default "NoPath" means no folder was saved yet, so the temp folder is used.
        If Trim(chkey) <> "NoPath" Then
            strPathDesSortiesChp = chkey
        Else
            strPathDesSortiesChp = My.Computer.FileSystem.SpecialDirectories.Temp
        End If

        FolderBrowserDialog1.SelectedPath = strPathDesSortiesChp
        FolderBrowserDialog1.Description = TabLangCur(302)
        ' If the dialog is cancelled, the saved or temp folder is still listed and the registry is
        ' left unchanged.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strPathDesSortiesChp = FolderBrowserDialog1.SelectedPath
            My.Computer.Registry.SetValue(ModInit.MonRegistre, "DerPath", strPathDesSortiesChp, Microsoft.Win32.RegistryValueKind.String)
        End If

        Dim tbfic() As String = IO.Directory.GetFiles(strPathDesSortiesChp) ' Return All Files Path in that folder
        For index As Integer = 0 To tbfic.Length - 1 ' 0 to Files Count in that folder, next file
            sFileName = tbfic(index) ' Next Path To Variable
            If UCase(IO.Path.GetExtension(sFileName)) = ".CHP" Then

                nomFic = IO.Path.GetFileNameWithoutExtension(sFileName)
                ' idxTab only grows for .CHP files, so each array slot matches the list item added
                ' with it.
                idxTab = idxTab + 1
                ReDim Preserve tabDeFichAvecPath(idxTab)
                tabDeFichAvecPath(idxTab) = sFileName
                ' The label has the form "name nb= N", and ButtonOK splits on this form.
                CheckedListBox1.Items.Add(nomFic & " nb= " & intNcombattants(sFileName)) 'si on trouve un fichier alors !
            End If
        Next index
    End Sub

    ''' <summary>
    ''' Clicking the label checks every item in the list.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim i As Integer
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next
    End Sub

    ''' <summary>
    ''' retourne le path du CHP à partir de son nom seul 
    ''' </summary>
    ''' <param name="tb">Table des CHP</param>
    ''' <param name="nom">nom sans extension du CHP recherché</param>
    Private Shared Function strPathcomplet(ByVal tb() As String, ByVal nom As String) As String
        Dim i As Integer

        If tb Is Nothing Then Return ""
        ' The first path whose file name without extension equals nom is returned, or "" if none
        ' matches.
        For i = 0 To UBound(tb)
            If IO.Path.GetFileNameWithoutExtension(tb(i)) = nom Then Return tb(i)
        Next i
        Return ""

    End Function

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim i As Integer = 0
        Dim nomCHP, strChemin As String
        Dim tabCHP() As String
        Dim ret As MsgBoxResult

        ' With nothing checked, the list and path array are cleared and Load runs again, which
        ' reopens the folder dialog.
        If CheckedListBox1.CheckedItems.Count = 0 Then
            CheckedListBox1.Items.Clear()
            idxTab = -1
            tabDeFichAvecPath = Nothing
            FormChpForPrint_Load(sender, e)
            Exit Sub
        End If

        If ModSorties.int_Rep_IMP_0_Or_PDF_1 = 1 Then
            FolderBrowserDialog1.SelectedPath = ModSorties.strPathForPDF
            FolderBrowserDialog1.Description = Mid(TabLangCur(297), 1, Len(TabLangCur(297)) - 1)
            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ModSorties.strPathForPDF = FolderBrowserDialog1.SelectedPath
                My.Computer.Registry.SetValue(ModInit.MonRegistre, "DerPathPDF", ModSorties.strPathForPDF, Microsoft.Win32.RegistryValueKind.String)
            End If
        End If

        nomCHP = ""
        strChemin = ""
        ' Step is an integer, so 100 / 3 = 33.33 becomes 33 for three checked files.
        Me.ProgressBar1.Step = 100 / CheckedListBox1.CheckedItems.Count
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1
            nomCHP = CheckedListBox1.CheckedItems(i).ToString
            tabCHP = Split(nomCHP, " nb=")
            nomCHP = tabCHP(0)
            strChemin = strPathcomplet(tabDeFichAvecPath, nomCHP)
            TbChp = IO.File.ReadAllLines(strChemin)
            If Trim(TbChp(2)) = "" Then TbChp(2) = IO.Path.GetFileNameWithoutExtension(TbChp(1))
            ModReports.PrintCat(TbChp, TbChp(3), TbChp(2), TbChp(0), TbChp(4))
            Me.ProgressBar1.PerformStep()
        Next

        If ModSorties.int_Rep_IMP_0_Or_PDF_1 = 1 Then
            ' Only in PDF mode, the user is asked whether to open Explorer on the folder of
            ' PathSlash.
            ret = MsgBox(Mid(TabLangCur(297), 1, Len(TabLangCur(297)) - 1) & " PDF ?", MsgBoxStyle.YesNo, "Info")
            If ret = MsgBoxResult.Yes Then
                Dim startInfo As ProcessStartInfo = New ProcessStartInfo("Explorer.exe")
                startInfo.WindowStyle = ProcessWindowStyle.Normal
                startInfo.Arguments = IO.Path.GetDirectoryName(PathSlash)
                Process.Start(startInfo)
            End If
        End If

        Me.Close()
    End Sub
End Class
