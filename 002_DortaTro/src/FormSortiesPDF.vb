''' <summary>
''' Lets the user pick saved .chp files and turns each one into an output through
''' ModSorties.SortiesCats. On load it sets the language from the culture and scans
''' ModSorties.strPathDesSortiesChp. The full path of each .chp file goes into the shared
''' ModSorties.strTabDesPathDesChp array, and its bare name goes into the checked list. When OK is
''' clicked, each checked name is mapped back to its path, and the file's lines are read and handed
''' to SortiesCats. Depending on ModSorties.int_Rep_IMP_0_Or_PDF_1, the form then either closes or
''' lists the PDF names and offers to open Explorer. Clicking Label1 checks every item.
''' </summary>
Public Class FormSortiesPDF

    ''' <summary>
    ''' Lines of the .chp file being processed, overwritten on each loop pass in ButtonOK_Click.
    ''' </summary>
    Private TbChp() As String
    Private TbTemp() As String
    Private Titre As String = ""
    Private dateCompét As String = ""

    '--Retourne le PathCompletDuFichierDesChp, ayant pour nom, NomFic.
    Private Function Pathcomp_NomFic_dans_Tb(ByVal NomFic As String, ByVal Tb() As String) As String
        ' Linear scan that returns the first entry whose file name without extension equals
        ' NomFic.
        For I As Integer = 0 To UBound(Tb)

            If System.IO.Path.GetFileNameWithoutExtension(Tb(I)) = NomFic Then

                Return Tb(I)

            End If

        Next

        ' No entry matched, so the caller gets an empty path.
        Return ""
    End Function


    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim strTabDesFsEtat() As String = Nothing
        Dim IndiceChpCur As Integer = -1
        'barre de progression
        ProgressBar1.Maximum = 100

        '---------------------

        If Me.CheckedListBox1.CheckedIndices.Count = 0 Then Exit Sub

        ' Step is an integer, so the quotient is rounded. For example, 3 checked items give 33 and
        ' the bar ends at 99, and 8 items give 12.5, which rounds to 12.
        ProgressBar1.Step = 100 / (Me.CheckedListBox1.CheckedIndices.Count)

        '----------------------------------------------------------------------------
        'sortie du CheckedListBox1, (elt sélectionnés).
        '----------------------------------------------------------------------------
        'itération des elts du CheckedListBox
        For i = 0 To (Me.CheckedListBox1.CheckedIndices.Count - 1)
            ' The checked item shows only the bare name, so the full path is recovered from the
            ' array that the Load handler filled.
            Dim pathcomp As String = Pathcomp_NomFic_dans_Tb(Me.CheckedListBox1.CheckedItems.Item(i).ToString, ModSorties.strTabDesPathDesChp)

            '0:dossier / 1:nomchp / 2:titre / 3:quai / 4:Idchp

            TbChp = System.IO.File.ReadAllLines(pathcomp)

            If Trim(TbChp(2)) = "" Then
                TbChp(2) = System.IO.Path.GetFileNameWithoutExtension(TbChp(1))

            End If

            ' Passes all the lines, then quai, title, folder and Id, in that order, plus the
            ' source path.
            ModSorties.SortiesCats(TbChp, TbChp(3), TbChp(2), TbChp(0), TbChp(4), pathcomp)

            '-----------------------
            'mise à jour des Barres
            '-----------------------
            ProgressBar1.PerformStep()

            '--------------------
            'feuille à imprimer
            '--------------------
            IndiceChpCur += 1
            ' Grows by one slot per checked item, so the index always matches the last slot.
            ReDim Preserve strTabDesFsEtat(IndiceChpCur)

            strTabDesFsEtat(IndiceChpCur) = TbChp(2) & ".pdf"

        Next

        ' Value 0 selects printing, so the form closes without listing any files.
        If ModSorties.int_Rep_IMP_0_Or_PDF_1 = 0 Then

            Me.Close()
        Else

            ' affichage de la liste des documents imprimés :
            Dim strDest As String = ""

            If strTabDesFsEtat Is Nothing Then
                Exit Sub
            Else

                For i = 0 To UBound(strTabDesFsEtat)
                    ' Chr(13) puts each PDF name on its own line of the message.
                    strDest = strDest & strTabDesFsEtat(i) & Chr(13)
                Next

                ' The list is not shown when ModInit.boolRetourAnnulé is set, but the Explorer
                ' question is still asked.
                If Not ModInit.boolRetourAnnulé Then MsgBox(ModLangages.TabLangCur(292) & Chr(13) & strDest)


                Dim Reponse As MsgBoxResult = MsgBox(ModLangages.TabLangCur(297), MsgBoxStyle.YesNo, "Info")

                Select Case Reponse
                    Case vbYes
                        ' affichage des docs à imprimer :
                        Dim Launchexplorer As New ProcessStartInfo("Explorer.exe")
                        Launchexplorer.WindowStyle = ProcessWindowStyle.Normal
                        ' The directory is quoted so that paths with spaces reach Explorer as one
                        ' argument.
                        Launchexplorer.Arguments = """" & System.IO.Path.GetDirectoryName(ModSorties.PathSlash) & """"
                        System.Diagnostics.Process.Start(Launchexplorer)
                End Select

                Me.Close()
            End If

        End If
    End Sub

    Private Sub FormSortiesPDF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------------------------------
        Select Case My.Application.Culture.Name
            ' Only the exact culture name fr-FR selects language 1, and every other culture uses
            ' 2.
            Case "fr-FR"
                ModLangages.SetLang(1)

            Case Else
                ModLangages.SetLang(2)

        End Select
        '-------------------------------------
        Me.Label1.Text() = ModLangages.TabLangCur(293)


        ' -------------------------------------
        ' Boite de dialogue : sélection d'un Dossier
        ' -------------------------------------
        Dim StrReg As String = My.Computer.Registry.GetValue(ModInit.MonRegistre, "DerFichier", "NoFich")

        ' The temp folder is the default starting folder, replaced by the last folder stored in
        ' the registry when one is valid.
        Dim RepDépart As String = My.Computer.FileSystem.SpecialDirectories.Temp

        ' Temp is kept when the stored value is "\", the default "NoFich" or empty.
        If Trim(StrReg) <> "\" AndAlso Trim(StrReg) <> "NoFich" AndAlso Trim(StrReg) <> "" Then RepDépart = StrReg

        Dim FolderBrowserDialog1 As New FolderBrowserDialog

        'Dossier de départ, en ouverture du dlg, 
        FolderBrowserDialog1.SelectedPath = RepDépart

        '---------------------------------------------------------
        ' mise en table des chp du dossier answers
        '---------------------------------------------------------
        If System.IO.Directory.Exists(ModSorties.strPathDesSortiesChp) Then

            ' get the files from the directory into the collection
            Dim Files() As String = System.IO.Directory.GetFiles(ModSorties.strPathDesSortiesChp)

            Dim Indchp As Integer = 0

            For Each Fichier As String In Files

                Dim strExtension = System.IO.Path.GetExtension(Fichier)

                If strExtension = ".chp" Then

                    ' The array index and the list index advance together, so entry n of the array
                    ' is the path of list item n.
                    ReDim Preserve ModSorties.strTabDesPathDesChp(Indchp)

                    ModSorties.strTabDesPathDesChp(Indchp) = Fichier

                    Indchp += 1

                    Me.CheckedListBox1.Items.Add(System.IO.Path.GetFileNameWithoutExtension(Fichier))

                End If
            Next
        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        For i = 0 To Me.CheckedListBox1.Items.Count - 1

            Me.CheckedListBox1.SetItemChecked(i, True)

        Next i

    End Sub

End Class
