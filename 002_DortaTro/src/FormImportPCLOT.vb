' Imports a competitor list from an Excel sheet and writes one ".chp" draw file for each category
' the user ticks. At load, the sheet names of the workbook named by NamF are listed. Choosing a
' sheet finds a header row, then builds one "$"-separated record per row, keyed by a code. It
' sorts the records and shows each code with its count in a checked list, then quits Excel. A
' second OK asks TabDeCATégoriePC for each ticked category's records and fills a TH array. It
' places the entrants by the style int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH
' returns, writes TH in UTF-8 and adds the path to TabNomsFichiers_LOT. The form fields
' TabBigCaisse and TabTypEXT are working state shared by MetLotTirageRépartitionDansTH and its
' helpers.
Imports VB = Microsoft.VisualBasic
Public Class FormImportPCLOT
    ''' <summary>
    ''' Entrants in the order MetLotTirageRépartitionDansTH builds: groups of two or more first,
    ''' then single ones, padded to 128 slots before being placed into TH.
    ''' </summary>
    Dim TabBigCaisse() As String
    Dim i As Integer

    ''' <summary>
    ''' One "code Nb= count" line per category; it is the DataSource of CheckedListBox1.
    ''' </summary>
    Dim tbCatEtNb() As String
    ''' <summary>
    ''' One sample entry per distinct extension (the text after the first "-"), paired by index with
    ''' TbNbEXT in MetLotTirageRépartitionDansTH.
    ''' </summary>
    Dim TabTypEXT() As String
    Dim TabIndicesAléatoires() As Integer
    ''' <summary>
    ''' Set from the Yes/No question in ButtonOK_Click and reset once every ticked category is
    ''' written.
    ''' </summary>
    Dim boolPrint As Boolean = False


    ''' <summary>
    ''' Excel is closed on every path that closes the form, including the early Me.Close calls in
    ''' ButtonOK_Click.
    ''' </summary>
    Private Sub FormImportPCLOT_FormClosed(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                Handles Me.FormClosed
        ModInit.FermeExcel()
    End Sub

    Private Sub FormImportPCLOT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nbSheets As Integer

        Label1.Visible = False
        Label1.Text = TabLangCur(293)

        ' With a blank file name the sheet list stays empty, and parsing later exits at once
        ' because nothing is selected.
        If Trim(NamF) = "" Then Exit Sub
        xlBook = xlApp.Workbooks.Open(NamF)
        nbSheets = xlBook.Sheets.Count
        For i = 1 To nbSheets
            ' Worksheets is read through xlApp, so the names come from the workbook just opened,
            ' with the first sheet preselected.
            ListBox1.Items.Add(xlApp.Worksheets(i).Name)
        Next
        ListBox1.SelectedIndex = 0
        ListBox1.BringToFront()
    End Sub

    ''' <summary>
    ''' Parses the selected sheet in four stages. It finds the header row, locates each column in
    ''' it, turns each data row into a record and counts records per code for the checked list.
    ''' </summary>
    Private Sub MetCatégoriesDansListBox1()
        Dim VilleOuClub As String
        Dim strCode As String
        Dim strAssoC As String
        Dim intLGn As Integer = -1
        Dim nTph As Integer = 20
        Dim nTp As Integer = 20
        Dim Region As Integer
        Dim RégionStr As Integer
        Dim LgnDebut As Integer
        Dim ColChmp As Integer
        Dim ColGrade As Integer
        Dim ColNom As Integer
        Dim ColPrénom As Integer
        Dim ColSex As Integer
        Dim ColClub As Integer
        Dim ColVilleOuClub As Integer
        Dim ColLigueOuComité As Integer
        Dim ColLigue As Integer
        Dim ColCodeClub As Integer
        Dim sWord As String
        Dim NomClub As String
        Dim NomVille As String
        Dim NomDuJudoka As String
        Dim strEtat As String
        Dim strPays As String
        Dim numChpLOT As String
        Dim Entête As String
        Dim Chmp As Boolean = False
        Dim bChmp As Boolean
        Dim Nom As Boolean = False
        Dim Grade As Boolean = False
        Dim bGrade As Boolean
        Dim Sex As Boolean = False
        Dim bSex As Boolean
        Dim Club As Boolean = False
        Dim Ligue As Boolean
        Dim bLigue As Boolean
        Dim VilleOuClubOK As Boolean = False
        Dim bVilleOuClub As Boolean
        Dim CodeClubOK As Boolean = False
        Dim NomOK As Boolean = False
        Dim bPrénom As Boolean
        Dim AssoClub As Boolean = False
        Dim CodeClub As Boolean = False
        Dim LigueOkIMPORT As Boolean = False
        Dim ComitéOkIMPORT As Boolean = False
        ' recherche de PCLOT et de prénoms

        ImportRéussi = False

        If ListBox1.SelectedItem = Nothing Then Exit Sub

        numChpLOT = CStr(ListBox1.Items(ListBox1.SelectedIndex))
        FichChoisi = numChpLOT
        xlApp.Worksheets(numChpLOT).Activate()

        ' recherche de PCLOT
        Nom = False
        bVilleOuClub = False
        ' Scans a 20 by 20 grid; on a match both loops exit, so Region and ColChmp keep the header
        ' row and the name column.
        For Region = 1 To nTph

            For ColChmp = 1 To nTp
                VilleOuClub = CType(xlApp.ActiveSheet.Cells(Region, ColChmp).value, String)
                VilleOuClub = SansPrénom(Trim(VilleOuClub))
                ' Matching is a case-insensitive substring test, and the grid is scanned row by
                ' row, leftmost cell first, so the first cell containing "NOM" wins. A "Prénom"
                ' header also contains "NOM": it is tested without it.
                If ChercheCh(VilleOuClub, TabLangCur(104)) Or _
                    ChercheCh(VilleOuClub, "Name") Or ChercheCh(VilleOuClub, "Nom") Then
                    bVilleOuClub = True
                    Nom = True
                    Exit For
                End If

            Next

            If Nom Then Exit For

        Next

        If Nom = False Then
            ' Only an "ok" answer closes Excel and the form; any other answer leaves the sheet
            ' list up for another choice.
            If MyDialogS(TabLangCur(103)) = "ok" Then
                xlApp.Workbooks.Close()
                xlApp = Nothing
                ProgressBar1.Value = 100
                ProgressBar1.Visible = False
                FermeExcel()
                Me.Close()
            End If
            Exit Sub
        End If

        ' recherche de prénoms
        RégionStr = Region
        ProgressBar1.Value = 20
        ColNom = ColChmp
        ProgressBar1.Value = 25
        bPrénom = False
        ' Each column search below reads the header row only and stops at column nTp (20). When
        ' nothing matches, the flag stays False and the column variable is left at 20.
        For ColPrénom = 1 To 24
            Entête = UCase(xlApp.ActiveSheet.Cells(RégionStr, ColPrénom).value)
            Entête = Trim(Entête)
            If ChercheCh(Entête, "Prénom") Or ChercheCh(Entête, "First") Or _
                 ChercheCh(Entête, "Forename") Or _
                ChercheCh(Entête, TabLangCur(108)) Then
                bPrénom = True
                GoTo Trouv2
            End If
            If ColPrénom >= nTp Then
                GoTo Trouv2
            End If
        Next

Trouv2:  ' recherche de sex

        ProgressBar1.Value = 40
        Sex = False
        For ColSex = 1 To 24
            Entête = UCase(xlApp.ActiveSheet.Cells(RégionStr, ColSex).value)
            Entête = Trim(Entête)
            If ChercheCh(Entête, "SEXE") Or ChercheCh(Entête, "Sexe") Then
                bSex = True
                GoTo Trouv3
            End If
            If ColSex >= nTp Then
                GoTo Trouv3
            End If
        Next
Trouv3:  ' recherche de grade

        '*****  version PCLOT
        ProgressBar1.Value = 40
        Grade = False

        For ColGrade = 1 To 24
            Entête = UCase(xlApp.ActiveSheet.Cells(RégionStr, ColGrade).value)
            Entête = Trim(Entête)
            If ChercheCh(Entête, "GRADE") Or ChercheCh(Entête, "Grade") Then
                bGrade = True
                GoTo Trouv4
            End If
            If ColGrade >= nTp Then
                GoTo Trouv4
            End If
        Next
Trouv4:  ' recherche de CODE

        ProgressBar1.Value = 40
        CodeClub = False
        For ColCodeClub = 1 To 24
            Entête = UCase(xlApp.ActiveSheet.Cells(RégionStr, ColCodeClub).value)
            Entête = Trim(Entête)
            If ChercheCh(Entête, "CODE") Or ChercheCh(Entête, "Code") Then
                CodeClub = True
                GoTo Trouv5
            End If
            If ColCodeClub >= nTp Then
                GoTo Trouv5
            End If
        Next
Trouv5: ' recherche de CLUB
        ProgressBar1.Value = 70
        Club = False
        For ColClub = 1 To 24
            Entête = UCase(xlApp.ActiveSheet.Cells(RégionStr, ColClub).value)
            Entête = Trim(Entête)
            ' "Association" is also tested by the league search below, so both searches can settle
            ' on the same column.
            If ChercheCh(Entête, "CLUB") Or ChercheCh(Entête, "L3") _
            Or ChercheCh(Entête, "Association") Or ChercheCh(Entête, "Team") _
            Or ChercheCh(Entête, TabLangCur(109)) Then
                Club = True
                GoTo Trouv6
            End If
            If ColClub >= nTp Then
                GoTo Trouv6
            End If
        Next
Trouv6:

        ' recherche de LIGUE
        ProgressBar1.Value = 70
        Ligue = False
        For ColLigue = 1 To 24
            Entête = UCase(xlApp.ActiveSheet.Cells(RégionStr, ColLigue).value)
            Entête = Trim(Entête)

            If ChercheCh(Entête, "COMITE") Or ChercheCh(Entête, "L2") _
            Or ChercheCh(Entête, "Association") Or ChercheCh(Entête, "LIGUE") _
            Or ChercheCh(Entête, TabLangCur(110)) Then
                Ligue = True
                GoTo Trouv7
            End If
            If ColLigue >= nTp Then
                GoTo Trouv7
            End If
        Next
Trouv7:
        ' ****************************

        ProgressBar1.Value = 90
        LgnDebut = RégionStr + 1
        intLGn = 0

        ' Data starts on the row under the header and ends at the first row whose name cell is
        ' blank.
        Do While Not (Trim(xlApp.ActiveSheet.Cells(LgnDebut, ColNom).value) = "")
            ' The header results are copied into per-row flags, so a blank cell clears a field for
            ' its own row only.
            VilleOuClubOK = bVilleOuClub
            NomOK = bPrénom
            Sex = bSex
            ComitéOkIMPORT = bLigue
            Chmp = bChmp
            LigueOkIMPORT = Ligue
            AssoClub = Club
            Grade = bGrade
            CodeClubOK = CodeClub
            VilleOuClub = Trim(xlApp.ActiveSheet.cells(LgnDebut, ColNom).value)
            If Trim(VilleOuClub) = "" Then VilleOuClubOK = False
            NomDuJudoka = Trim(xlApp.ActiveSheet.cells(LgnDebut, ColPrénom).value)
            If Trim(NomDuJudoka) = "" Then NomOK = False
            ' When no first-name column was found, ColPrénom is 20. The test stops the name being
            ' doubled when the name column is also 20.
            If NomOK And Not (ColPrénom = ColNom) Then
                VilleOuClub = VilleOuClub & " " & NomDuJudoka
            End If
            ' Later stages turn "$" into "-" and split on "-", so a hyphen left inside a name
            ' would shift every field after it.
            VilleOuClub = Replace(VilleOuClub, "-", " ")

            If CodeClubOK Then
                NomClub = CStr(xlApp.ActiveSheet.cells(LgnDebut, ColCodeClub).value)
                NomClub = Trim(NomClub)
                strCode = NomClub & "$"
            End If
            sWord = ""
            ' The grade is used only when ModInit.boolImportGrade is set and a grade column
            ' exists.
            If ModInit.boolImportGrade Then
                If Grade Then sWord = Trim(xlApp.ActiveSheet.cells(LgnDebut, ColGrade).value) & " "
            End If
            If VilleOuClubOK Then
                VilleOuClub = sWord & VilleOuClub & "$"
            End If

            If LigueOkIMPORT Then
                NomVille = CStr(xlApp.ActiveSheet.cells(LgnDebut, ColLigue).value)
                NomVille = Trim(NomVille) & "$"
            End If

            If CodeClubOK Then
                If AssoClub Then
                    strAssoC = strAssoC & "$"
                End If
            End If
            If AssoClub Then
                strAssoC = CStr(xlApp.ActiveSheet.cells(LgnDebut, ColClub).value)
                strAssoC = Trim(strAssoC)
            End If
            intLGn = intLGn + 1

            ' Records are stored from index 1, so slot 0 stays empty and is dropped by the blank
            ' filter below.
            ReDim Preserve ListeChoisieIMPORT(intLGn)

            ' Tri des licenciés dans leur catégorie

            LgnDebut = LgnDebut + 1

            ' Example with code C1, names DUPONT and JEAN, league IDF, club ABC and no grade: the
            ' record is "C1$DUPONT JEAN$IDF$ABC" before the Windows-1252 conversion.
            ListeChoisieIMPORT(intLGn) = ModInit.strToEncodingWindows1252(strCode & sWord & VilleOuClub & NomVille & strAssoC)
        Loop

        ' Tri alphabétique du tableau vers le final

        Array.Sort(ListeChoisieIMPORT)

        Dans_Tb_Enlève_la_colonne_ligue_si_tous_de_la_même_ligue(ListeChoisieIMPORT)
        Dans_Tb_Enlève_la_colonne_ligue_si_tous_de_la_même_ligue(ListeChoisieIMPORT)

        Dim IndiceLgn As Integer = -1
        Dim i As Integer

        ' Copies the non-empty records into tbSansBlancs, which the counting below walks.
        For i = 0 To UBound(ListeChoisieIMPORT)
            If Not ListeChoisieIMPORT(i) = "" Then
                IndiceLgn = IndiceLgn + 1
                ReDim Preserve tbSansBlancs(IndiceLgn)
                tbSansBlancs(IndiceLgn) = ListeChoisieIMPORT(i)
            End If
        Next


        ' selection de la catégorie et du nombre de concurrents

        Dim NumDossar As Integer = 0
        Dim UBlgn_BigTableDesClubs As Integer = -1
        Dim UbTbNumLGn As Integer = -1
        Dim PremierCode As String
        ' Every record must hold a "$", since Mid is given InStr - 1 as the length of the code.
        PremierCode = Mid(tbSansBlancs(0), 1, InStr(tbSansBlancs(0), "$") - 1)
        ' The counting relies on records with equal codes lying next to each other after the sort.
        ' Trace with codes A, A, B: rows 0 and 1 raise the count to 2, row 2 emits "A Nb= 2" and
        ' restarts at 1, and the last row emits "B Nb= 1".
        Do
            UbTbNumLGn = UbTbNumLGn + 1
            If Mid(tbSansBlancs(UbTbNumLGn), 1, InStr(tbSansBlancs(UbTbNumLGn), "$") - 1) _
            = PremierCode Then
                NumDossar = NumDossar + 1
            Else
                UBlgn_BigTableDesClubs = UBlgn_BigTableDesClubs + 1
                ReDim Preserve tbCatEtNb(UBlgn_BigTableDesClubs)
                tbCatEtNb(UBlgn_BigTableDesClubs) = PremierCode & " Nb= " & NumDossar                  'On met dans une première colonne
                'la chaine composée de la catégorie et du titre
                NumDossar = 1
                PremierCode = Mid(tbSansBlancs(UbTbNumLGn), 1, InStr(tbSansBlancs(UbTbNumLGn), "$") - 1)
            End If

            If UbTbNumLGn = UBound(tbSansBlancs) Then
                UBlgn_BigTableDesClubs = UBlgn_BigTableDesClubs + 1
                ReDim Preserve tbCatEtNb(UBlgn_BigTableDesClubs)
                tbCatEtNb(UBlgn_BigTableDesClubs) = PremierCode & " Nb= " & NumDossar
                NumDossar = 1
            Else
                PremierCode = Mid(tbSansBlancs(UbTbNumLGn), 1, InStr(tbSansBlancs(UbTbNumLGn), "$") - 1)
            End If
        Loop While UbTbNumLGn < UBound(tbSansBlancs)
        ' affichage du résultat
        ListBox1.Visible = False
        Me.Text = TabLangCur(130)

        CheckedListBox1.Visible = True
        CheckedListBox1.Items.Clear()
        ' Ticking is now done on these lines, and ButtonOK_Click passes each ticked line's text to
        ' TabDeCATégoriePC.
        CheckedListBox1.DataSource = tbCatEtNb
        CheckedListBox1.SelectedIndex = -1
        ImportRéussi = True
        ' Excel is quit here, so the writing stage does not read the workbook again.
        xlApp.Quit()
        xlApp = Nothing
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
        FermeExcel()
    End Sub
    ''' <summary>
    ''' Slides a window the length of ch1 along ch0 after upper-casing both, so the test ignores
    ''' case. It returns True on any match. When ch1 is longer than ch0 the loop never runs, and the
    ''' function keeps its default of False.
    ''' </summary>
    Function ChercheCh(ByVal ch0, ByVal ch1) As Boolean
        ' fonction ChercheCh comparaison de 2 chaines
        ' paramètres ch0 string , ch1 = surchaine de ch0
        ' programme retourne vrai si surchaine est trouvée
        Dim IMid As String ' variable étant un fragment temporaire de ch0 de lg=ch1
        Dim i, iDim, iV1 As Integer ' variables longuer chaine compteur
        Dim chx As Boolean ' variable de sortie recherche OK ou erreur introuvable

        ch0 = UCase(ch0)
        ch1 = UCase(ch1)
        iDim = Len(ch0)
        iV1 = Len(ch1)
        chx = False
        For i = 1 To (iDim - iV1) + 1
            IMid = Mid(ch0, i, iV1)
            If IMid = ch1 Then
                chx = True 'Vrai chreche OK
                ChercheCh = chx
            End If
        Next
    End Function

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        Label1.Visible = True
        MetCatégoriesDansListBox1()
    End Sub

    ''' <summary>
    ''' Runs in two stages. While the sheet list is visible, a click parses the chosen sheet; after
    ''' that, a click writes one file per ticked category.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim RépArcan As MsgBoxResult
        Dim nomFich As String = ""
        Dim TabTHàSauveg() As String
        Dim TH() As String
        Dim Cond As String
        Dim i, j As Integer
        Dim i1 As Integer

        Label1.Visible = True

        If ListBox1.Visible Then
            MetCatégoriesDansListBox1()
            Exit Sub
        End If
        For i = 0 To UBound(ListeChoisie)
            ListeChoisie(i) = ""
        Next

        ' With nothing ticked, boolRetourAnnulé is set before closing, so the caller can tell a
        ' cancel from an import.
        If CheckedListBox1.CheckedItems.Count < 1 Then
            boolRetourAnnulé = True
            VB.MsgBox(TabLangCur(127))
            Me.Close()
            Exit Sub
        End If
        RépArcan = MsgBox(TabLangCur(298), MsgBoxStyle.YesNo, "Info")
        If RépArcan = MsgBoxResult.Yes Then boolPrint = True
        ProgressBar1.Value = 0
        ' Step is an Integer, so the share is rounded; with 3 ticked categories it is 33.
        ProgressBar1.Step = 100 / CheckedListBox1.CheckedItems.Count
        ProgressBar1.Visible = True

        Dim UBoundTabNomsFichiers_LOT As Integer = -1
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1

            TabTHàSauveg = TabDeCATégoriePC(CheckedListBox1.CheckedItems(i).ToString)
            If TabTHàSauveg Is Nothing Then
                Me.Close()
                Exit Sub
            End If

            ' The file name is the category code, the text before the first "$" in the first
            ' record.
            nomFich = "\" & _
               VB.Mid(TabTHàSauveg(0), 1, InStr(TabTHàSauveg(0), "$") - 1) & _
               ".chp"
            Array.Clear((ListeChoisie), 0, (UBound(ListeChoisie) + 1))

            For j = 0 To UBound(TabTHàSauveg)
                ' The "$" position of record 0 serves every record, as they all share one code.
                ' "C1$DUPONT JEAN$IDF$ABC" becomes "DUPONT JEAN-IDF-ABC".
                Cond = Mid(TabTHàSauveg(j), InStr(TabTHàSauveg(0), "$") + 1)
                Cond = Replace(Cond, "$", "-")
                ListeChoisie(j) = Cond
            Next
            Dim n As Integer = 9
            ' After the loop above, j equals the number of records, and that count is what is
            ' passed in with TH.
            Dim HeaderStyRepD As Integer = _
                int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH(j, TH)

            ' Keeps slots 0 to 9 of the header and blanks slots 10 to 1901 before the entrants are
            ' written from slot 10.
            For n = 10 To 1901
                ReDim _
                    Preserve TH(n)
                    TH(n) = ""
            Next n

            ' TH(1) holds a folder when returned, and the code file name is appended to it.
            TH(1) = TH(1) & nomFich
            PathEtNomFich = TH(1)
            For j = 0 To UBound(ListeChoisie)
                If Not Trim(ListeChoisie(j)) = "" Then
                    TH(j + 10) = Trim(ListeChoisie(j))
                End If
            Next
            ' Five records or fewer skip the draw and the distribution and are copied unchanged.
            If UBound(TabTHàSauveg) < 5 Then
                HeaderStyRepD = 3
            End If

            Select Case HeaderStyRepD ' TirageRépartitionOuAléatoire

                Case 1 'Répartition
                    MetLotTirageRépartitionDansTH(TH)

                Case 2 'Tirage
                    TriAléatoireLot(TH)

                Case 3 ' on copie sans modif
                    ' A TH(3) of "128" selects the 128-slot block starting at slot 138; any other
                    ' value uses the 64 slots from 74.
                    If Not TH(3) = "128" Then
                        For j = 0 To 63
                            TH(j + 74) = Trim(ListeChoisie(j))
                        Next j
                    Else
                        For j = 0 To 127
                            TH(j + 138) = Trim(ListeChoisie(j))
                        Next j
                    End If
            End Select

            Try

                ' TH(2) gets the file name without extension, that is the category code.
                TH(2) = IO.Path.GetFileNameWithoutExtension(PathEtNomFich)
                FixeCodeDisciplineJujitsuDansTH(TH)

                System.IO.File.WriteAllLines(PathEtNomFich, TH, System.Text.Encoding.UTF8)

                If boolPrint = True Then PrintCat(TH, TH(3), TH(2), TH(0), TH(4))

            Catch exc As Exception

                ' An error is only shown; the loop goes on and the path is still added to
                ' TabNomsFichiers_LOT below.
                VB.MsgBox(Err.Description)
            End Try

            UBoundTabNomsFichiers_LOT = UBoundTabNomsFichiers_LOT + 1
            ReDim Preserve TabNomsFichiers_LOT(UBoundTabNomsFichiers_LOT)
            TabNomsFichiers_LOT(UBoundTabNomsFichiers_LOT) = PathEtNomFich
            ProgressBar1.PerformStep()
        Next


        boolPrint = False

        Me.Close()
        Exit Sub

    End Sub


    ''' <summary>
    ''' Linear search of TabIndicesAléatoires; an unset array counts as not found.
    ''' </summary>
    Private Function DéjàDansTabIndicesAléatoires(ByVal intNb As Integer) As Boolean
        Dim i As Integer
        If TabIndicesAléatoires Is Nothing Then Return False
        For i = 0 To UBound(TabIndicesAléatoires)
            If TabIndicesAléatoires(i) = intNb Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Returns the trimmed second "-" field, or "" when there is none. "DUPONT JEAN-IDF-ABC" gives
    ''' "IDF".
    ''' </summary>
    Private Function strEXT(ByVal Entrée As String) As String
        Dim TbTiré As String()
        TbTiré = Split(Entrée, "-")
        If UBound(TbTiré) > 0 Then Return Trim(TbTiré(1)) Else Return ""
    End Function
    ''' <summary>
    ''' True when some entry's second "-" field equals the trimmed value. An empty first slot means
    ''' no entry yet, which is the state right after ReDim TabTypEXT(0).
    ''' </summary>
    Private Function DéjàDans_TabTypEXT(ByVal PaysTesté As String) As Boolean 'ds TabTypeEXT

        If TabTypEXT Is Nothing Then Return False
        If Len(TabTypEXT(0)) = 0 Then Return False
        Dim Tb() As String
        Dim i As Integer
        For i = 0 To UBound(TabTypEXT)

            Tb = Split(TabTypEXT(i), "-")
            If Tb(1) = Trim(PaysTesté) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns the 1-based position of nb in EntréesDansTab, or 0 when absent.
    ''' </summary>
    Private Function intPlaceEntrée(ByVal nb As Integer) As Integer
        Dim i As Integer
        For i = 0 To UBound(EntréesDansTab)
            If EntréesDansTab(i) = nb Then Return i + 1
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Appends Tb after the last slot. A Nothing first slot, as left by ReDim TabBigCaisse(0),
    ''' counts as empty, so the first group starts at 0.
    ''' </summary>
    Private Sub AjouteTbàBigTabCaisse(ByVal Tb() As String)
        Dim Place As Integer
        If TabBigCaisse Is Nothing Or TabBigCaisse(0) Is Nothing Then
            ReDim TabBigCaisse(0)
            Place = 0
        Else
            Place = UBound(TabBigCaisse) + 1
        End If

        Dim i As Integer
        For i = 0 To UBound(Tb)
            ReDim Preserve TabBigCaisse(Place)
            TabBigCaisse(Place) = Tb(i)
            Place = Place + 1
        Next

    End Sub
    ''' <summary>
    ''' Spreads entrants with the same extension (the second "-" field, for example the league) over
    ''' the draw slots. Entries sharing an extension are ordered together, and each i-th entry goes
    ''' to the TH slot found through intPlaceEntrée(i).
    ''' </summary>
    Private Sub MetLotTirageRépartitionDansTH(ByRef TH() As String)

        ' Met des blancs à la place des tableaux 
        '                            73<Colonnes des tableaux<129
        Dim TabEXTnonVides() As String
        Dim tabTri() As String
        Dim i, j, k As Integer
        Dim ColNblancse As Integer
        Dim EXT As String = ""
        Dim TbNbEXT() As Integer

        ReDim TabBigCaisse(0)

        ' Counts entrants up to the first blank in slots 10 to 73. With no blank the count is 64.
        For i = 10 To 73
            If Len(Trim(TH(i))) = 0 Then
                Exit For
            End If
        Next
        nConcurrents = i - 10
        ChargEntréesDsTab(nConcurrents)
        ' PREMIER TRI
        ' de TH en TabEXTnonVides SANS BLANCS DANS LES CASES
        j = -1
        For i = 10 To 73
            If Len(Trim(TH(i))) <> 0 Then
                j = j + 1
                ReDim Preserve TabEXTnonVides(j)
                TabEXTnonVides(j) = TH(i)
            End If
        Next

        ' Collects one sample entry for each distinct extension. The nested loop adds nothing new
        ' after the first pass of i, because every later k is already present.
        ReDim TabTypEXT(0)
        j = -1

        For i = 0 To UBound(TabEXTnonVides)
            For k = i To UBound(TabEXTnonVides)

                If Not DéjàDans_TabTypEXT(strEXT(TabEXTnonVides(k))) Then

                    j = j + 1
                    ReDim Preserve TabTypEXT(j)
                    TabTypEXT(j) = TabEXTnonVides(k)

                End If
            Next

        Next

        ' comptage des prénoms de même exten

        j = -1
        ' TbNbEXT(j) counts the entrants sharing the extension of TabTypEXT(j).
        For i = 0 To UBound(TabTypEXT)
            EXT = strEXT(TabTypEXT(i))
            j = j + 1
            ReDim Preserve TbNbEXT(j)
            TbNbEXT(j) = 0
            For k = 0 To UBound(TabEXTnonVides)

                If EXT = strEXT(TabEXTnonVides(k)) Then
                    TbNbEXT(j) = TbNbEXT(j) + 1
                End If
            Next

        Next

        ' TRI DE TabTypEXT par TbNbEXT

        Dim myReverser As New myReverserClass()

        ' Sorts counts ascending and moves TabTypEXT with them, so the pairing by index holds.
        Array.Sort(TbNbEXT, TabTypEXT)

        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK
        ' Mise en blanc des prénoms unique dans Tabcaisse'
        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK

        ' TRAITEMENT des prénoms par extension par extension
        '               si nb=1 (EXT commune)
        '                       on met des blancs dans TabCaisse
        '                sinon
        ' de TH en TabEXTnonVides


        For i = 0 To UBound(TabTypEXT)

            ' Example: with IDF entries A-IDF-X, B-IDF-Y, D-IDF-X and the single C-BRE-Z, the IDF
            ' group is sorted by club (X before Y) and appended. C is appended after it by the
            ' next loop.
            If TbNbEXT(i) > 1 Then

                EXT = strEXT(TabTypEXT(i))
                j = -1

                For k = 0 To UBound(TabEXTnonVides)

                    If EXT = strEXT(TabEXTnonVides(k)) Then
                        j = j + 1
                        ReDim Preserve tabTri(j)
                        tabTri(j) = TabEXTnonVides(k)
                    End If

                Next


                ' Sorts by the third "-" field, for example the club, so entrants of one club sit
                ' side by side in TabBigCaisse.
                tabTri = TabTriéSurExt(tabTri)

                AjouteTbàBigTabCaisse(tabTri)


            End If

        Next

        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK
        ' Mise en blanc des prénoms unique dans Tabcaisse'
        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK

        ' TRAITEMENT des prénoms par extension par extension
        '               si nb=1 (EXT commune)
        '                       on met des blancs dans TabCaisse
        '                sinon
        ' de TH en TabEXTnonVides

        ' With no group of several, slot 0 is still empty and the single ones start there.
        ColNblancse = If(TabBigCaisse(0) Is Nothing, -1, UBound(TabBigCaisse))

        For i = 0 To UBound(TabTypEXT)

            If TbNbEXT(i) = 1 Then

                EXT = strEXT(TabTypEXT(i))

                For k = 0 To UBound(TabEXTnonVides)

                    If EXT = strEXT(TabEXTnonVides(k)) Then
                        ColNblancse = ColNblancse + 1
                        ReDim Preserve TabBigCaisse(ColNblancse)
                        TabBigCaisse(ColNblancse) = TabEXTnonVides(k)
                    End If

                Next

            End If

        Next

        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK
        ' Complement de Tab avec TabCellulesBlanches
        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK

        For i = UBound(TabBigCaisse) + 1 To 127
            ReDim Preserve TabBigCaisse(i)
            TabBigCaisse(i) = "   "
        Next

        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK
        ' Mise en place TabCaisse IWC
        ' KKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKKK

        For i = 1 To TailleTabEnCours()
            TH(73 + intPlaceEntrée(i)) = TabBigCaisse(i - 1)
        Next

    End Sub
    ''' <summary>
    ''' Sorts tb in place by its third "-" field and returns it. If any entry has fewer than three
    ''' fields, tb is returned unsorted.
    ''' </summary>
    Private Function TabTriéSurExt(ByVal tb() As String) As String()
        Dim tbTri() As String
        Dim tbTiré() As String
        Dim index As Integer = -1
        Dim i As Integer
        For i = 0 To UBound(tb)
            tbTiré = Split(tb(i), "-")
            If (UBound(tbTiré) < 2) Then Return tb
            index = index + 1
            ReDim Preserve tbTri(index)
            tbTri(index) = tbTiré(2)
        Next
        Array.Sort(tbTri, tb)
        Return tb

    End Function
    ''' <summary>
    ''' Ticks every category whose count after "Nb=" exceeds 1. "C1 Nb= 3" is ticked, "C2 Nb= 1" is
    ''' not.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        Dim i, TailleTb As Integer

        Dim TableauRapide() As _
            String
        TailleTb = CheckedListBox1.Items.Count - 1
        For i = 0 To TailleTb

            TableauRapide = Split(CheckedListBox1.Items(i).ToString, "Nb=")
            If UBound(TableauRapide) > 0 And Val(Trim(TableauRapide(1))) > 1 Then
                CheckedListBox1.SetItemChecked(i, True)
            End If
        Next

    End Sub

    Private Class myReverserClass
        Implements IComparer

        ' Calls CaseInsensitiveComparer.Compare with the parameters reversed.
        Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return New CaseInsensitiveComparer().Compare(y, x)
        End Function


    End Class
End Class
