' Drives a four-entry pool sheet whose numbered text boxes hold the entries and their results, and
' keeps them in step with the shared gTab store. Form4spécial_Load fills TabCtrls, clears the
' boxes, restores the saved panel and results, then writes the four drawn names from gTab before
' ScanPourX runs. Clicking a match label reloads that match's sheet and runs LanceMatchPoule, then
' RangeDonDansTab4DRresults. That method saves the match sheet, rescans, serializes the panel
' through SauvePanel into gTab(404 + pool number) and saves the file.
' ChSavePoule4PourTableauDePoules and RemetDonnéesDeCHDansLesControles share one "@"-separated
' layout, so a box added to one must be added at the same index in the other.
Partial Public Class Form4spécial
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Inverse of ChSavePoule4PourTableauDePoules: field k of CH goes back to the control the
    ''' builder wrote at position k, e.g. field 7 to TextBox85 and field 25 to TextBox73. Field 0
    ''' (the "4") is skipped, and so are the blank fields 5-6, 11-12 and the like up to 69-96. CH
    ''' must split into at least 69 fields or tab(68) raises an index error, and a record in another
    ''' order puts text into the wrong boxes.
    ''' </summary>
    Public Sub RemetDonnéesDeCHDansLesControles(ByVal CH As String)
        Dim tab As Array
        Dim Ctrl As Control



        tab = Split(CH, "@")
        LabClass4.Text = tab(1)
        LabClass2.Text = tab(2)
        LabClass1.Text = tab(3)
        LabClass3.Text = tab(4)

        TextBox85.Text = tab(7)
        TextBox86.Text = tab(8)
        TextBox87.Text = tab(9)
        TextBox88.Text = tab(10)

        TextBox1.Text = tab(13)
        TextBox7.Text = tab(14)
        TextBox8.Text = tab(15)
        TextBox9.Text = tab(16)

        TextBox67.Text = tab(19)
        TextBox37.Text = tab(20)
        TextBox38.Text = tab(21)
        TextBox39.Text = tab(22)

        TextBox73.Text = tab(25)
        TextBox79.Text = tab(26)

        TextBox2.Text = tab(27)
        TextBox12.Text = tab(28)
        TextBox13.Text = tab(29)
        TextBox14.Text = tab(30)

        TextBox68.Text = tab(33)
        TextBox42.Text = tab(34)
        TextBox43.Text = tab(35)
        TextBox44.Text = tab(36)

        TextBox74.Text = tab(39)
        TextBox80.Text = tab(40)

        TextBox3.Text = tab(41)
        TextBox17.Text = tab(42)
        TextBox18.Text = tab(43)
        TextBox19.Text = tab(44)

        TextBox69.Text = tab(47)
        TextBox47.Text = tab(48)
        TextBox48.Text = tab(49)
        TextBox49.Text = tab(50)

        TextBox75.Text = tab(53)
        TextBox81.Text = tab(54)

        TextBox4.Text = tab(55)
        TextBox22.Text = tab(56)
        TextBox23.Text = tab(57)
        TextBox24.Text = tab(58)


        TextBox70.Text = tab(61)
        TextBox52.Text = tab(62)
        TextBox53.Text = tab(63)
        TextBox54.Text = tab(64)


        TextBox76.Text = tab(67)
        TextBox82.Text = tab(68)



        ' Once the texts are restored, each control for which PourcentDansTag holds gets its Tag
        ' rebuilt as Mil2PtsSimple of its new text followed by "%", so the tag follows the
        ' restored value.
        For Each Ctrl In Me.Controls
            If PourcentDansTag(Ctrl.Tag) Then Ctrl.Tag = Mil2PtsSimple(Ctrl.Text) & "%"
        Next


    End Sub

    ''' <summary>
    ''' Writes the current panel into gTab. When gTab(5) is "1" and the boxes are not already in
    ''' millièmes, the form is switched before the record is built, and Bascule_Mil_Pts remembers
    ''' that so the same call afterwards switches it back.
    ''' </summary>
    Private Sub SauvePanel()
        Dim Bascule_Mil_Pts As Boolean = False

        ' A single pool (the table "40") also keeps its boxes at gTab(265 + box), where the prints and the podium read them.
        If int_num_de_Poule_en_cours = 0 Then
            ' The 44 numbers are the same indices that TabCtrls is filled with at load; box 1, for
            ' example, lands in gTab(266) and box 85 in gTab(350).
            For Each n As Integer In {1, 2, 3, 4, 7, 8, 9, 12, 13, 14, 17, 18, 19, 22, 23, 24, 37, 38, 39, 42, 43, 44, 47, 48, 49, 52, 53, 54, 67, 68, 69, 70, 73, 74, 75, 76, 79, 80, 81, 82, 85, 86, 87, 88}
                gTab(265 + n) = RenvoieCtrl(n, Me).Text
            Next
        End If
        If gTab(5) = "1" And Not (isMil_dans_TextBox_de_Poules_spéciale(Me)) Then Bascule_Mill_Points_dans_Frm(Me) : Bascule_Mil_Pts = True
        ' Pool n's record goes to gTab(404 + n); pool 3, for example, is stored at gTab(407).
        gTab(404 + int_num_de_Poule_en_cours) = ChSavePoule4PourTableauDePoules()
        ' Runs only when this method did the first switch, so the display unit the panel had
        ' before the save is restored.
        If Bascule_Mil_Pts Then Bascule_Mill_Points_dans_Frm(Me)

    End Sub
    ''' <summary>
    ''' Builds the 97-field "@"-separated record for the panel. Field 0 is the literal "4" and
    ''' fields 1-4 are the four LabClass labels. Groups of boxes follow, split by pairs of
    ''' single-space fields, and fields 69-96 are single spaces with no trailing "@". Each box's
    ''' text is copied as it stands, so a "@" typed into a box would shift every later field when
    ''' the record is read back.
    ''' </summary>
    Function ChSavePoule4PourTableauDePoules() As String
        ' Puts the form in millièmes first when bMillièmesEnCours is false, so the stored values
        ' are in that unit; nothing in this function switches it back.
        If Not (bMillièmesEnCours) Then Bascule_Mill_Points_dans_Frm(Me)

        ChSavePoule4PourTableauDePoules = ""
        ChSavePoule4PourTableauDePoules = "4@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & LabClass4.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & LabClass2.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & LabClass1.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & LabClass3.Text & "@"
        ' The blank fields keep each box group at a fixed index (7, 13, 19, 25, and so on), which
        ' RemetDonnéesDeCHDansLesControles relies on when it reads by position.
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox85.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox86.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox87.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox88.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox1.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox7.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox8.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox9.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox67.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox37.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox38.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox39.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox73.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox79.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox2.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox12.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox13.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox14.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox68.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox42.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox43.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox44.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox74.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox80.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox3.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox17.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox18.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox19.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox69.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox47.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox48.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox49.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox75.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox81.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox4.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox22.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox23.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox24.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox70.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox52.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox53.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox54.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox76.Text & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & TextBox82.Text & "@"
        ' Fields 69 to 96 are always a single space and pad the record to its fixed length; the
        ' last one has no "@" after it.
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " " & "@"
        ChSavePoule4PourTableauDePoules = ChSavePoule4PourTableauDePoules & " "

    End Function


    ''' <summary>
    ''' Stores the result after each match. The order matters because SauvePanel serializes whatever
    ''' the boxes hold, so ScanPourX has to run on them first. The file is written only after gTab
    ''' holds the new record.
    ''' </summary>
    Private Sub RangeDonDansTab4DRresults(ByVal NoMatch As Integer)
        SaveFeuilleDeMatchePOULE_DE_TAB_noPoule_noMatch(int_num_de_Poule_en_cours, NumMatch)
        ScanPourX(Poule4AvanceText, Me)
        SauvePanel()
        SauvegardeDuFichierChp()
        ' When RemoteActif is set, FrmTempPublic2.BoutNetW runs after the file has been saved.
        If RemoteActif Then FrmTempPublic2.BoutNetW()
    End Sub


    ''' <summary>
    ''' Fills a Report4 from the boxes and either prints it or previews it. In ModeEssai it only
    ''' shows message TabLangCur(210) and returns before any report or form is created.
    ''' </summary>
    Public Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        Dim i, j As Integer

        If ModeEssai Then MsgBox(TabLangCur(210)) : Exit Sub
        Cursor.Current = Cursors.WaitCursor

        Dim Rept As New Report4
        Dim Frm As New Form2

        ' Each MetChDansItem call puts a text into the report item with the given number. The four
        ' entry names go to items 81-84, and boxes 85-88 go to items 125-128.
        MetChDansItem(TextBox1.Text, 81, Rept)
        MetChDansItem(TextBox2.Text, 82, Rept)
        MetChDansItem(TextBox3.Text, 83, Rept)
        MetChDansItem(TextBox4.Text, 84, Rept)


        MetChDansItem(TextBox85.Text, 125, Rept)
        MetChDansItem(TextBox86.Text, 126, Rept)
        MetChDansItem(TextBox87.Text, 127, Rept)
        MetChDansItem(TextBox88.Text, 128, Rept)


        MetChDansItem(TextBox67.Text, 109, Rept)
        MetChDansItem(TextBox73.Text, 113, Rept)
        MetChDansItem(TextBox68.Text, 110, Rept)
        MetChDansItem(TextBox74.Text, 114, Rept)
        MetChDansItem(TextBox69.Text, 111, Rept)
        MetChDansItem(TextBox75.Text, 115, Rept)
        MetChDansItem(TextBox70.Text, 112, Rept)
        MetChDansItem(TextBox76.Text, 116, Rept)
        MetChDansItem(TextBox79.Text, 117, Rept)
        MetChDansItem(TextBox80.Text, 118, Rept)
        MetChDansItem(TextBox81.Text, 119, Rept)
        MetChDansItem(TextBox82.Text, 120, Rept)

        ' The 6 by 6 loop maps cell (i, j) of Poule4AvanceText, a box number, to report item
        ' Poule4report(i, j), so each of the 36 cells must name a box RenvoieCtrl can return.
        For i = 0 To 5
            For j = 0 To 5
                MetChDansItem(RenvoieCtrl(Poule4AvanceText(i, j), Me).Text, Poule4report(i, j), Rept)
            Next
        Next

        ' Item 2 is the category name followed by " Poule" and the pool number; pool 2 gives
        ' NomCat followed by " Poule2".
        MetChDansItem(NomCat & " Poule" & int_num_de_Poule_en_cours, 2, Rept)
        MetChDansItem(Title, 0, Rept)
        MetChDansItem(TabLangCur(36), 1, Rept)


        ' gTab(4) is converted by AAAAMMJJHHMMSSVersDateSys and put into item 3 as a string.
        MetChDansItem(CStr(AAAAMMJJHHMMSSVersDateSys(gTab(4))), 3, Rept)
        MetChDansItem(TabLangCur(92), 134, Rept)
        MetChDansItem(TabLangCur(92), 135, Rept)

        MetChDansItem(TabLangCur(91), 49, Rept)

        MetChDansItem(TabLangCur(52), 133, Rept)

        ' In a multi-pool print the report goes straight to the printer as one uncollated copy of
        ' all pages, with no window. Otherwise it is shown modally in Form2's
        ' CrystalReportViewer1, and both objects are disposed only after that dialog closes.
        If boolImpMultiPoules Then
            Rept.PrintToPrinter(1, False, 0, 0)
        Else
            Frm.CrystalReportViewer1.ReportSource = Rept
            Frm.ShowDialog()
            Cursor.Current = Cursors.Default
        End If

        Rept.Dispose()
        Frm.Dispose()

    End Sub

    Public Sub Form4spécial_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The form stays hidden while its controls are filled. It is shown at the end only when
        ' this is not a multi-pool print.
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()
        AjusteAffichageTabs(Me)
        TypTabDePoules = True
        Me.Text = LibelléOptionTabDePoules(strCodeDuTableauDePoulesEnCours, "0")

        ' Rebuilds the title from the option label. With pool 3, a code five characters long and a
        ' label "Poule de 4 (A)", it reads "NomCat - 3 / 5  ( Poule de 4 ) ". The label must
        ' contain "(", since InStr returning 0 would give Mid a length of -1 and raise an error.
        Me.Text = NomCat & " - " & int_num_de_Poule_en_cours & " / " & Len(strCodeDuTableauDePoulesEnCours) & "  ( " & Mid(Text, 1, InStr(Text, "(") - 1) & ") "

        '**********************************************************

        TIRAGEorigin = (intINDtirage())


        If OuvertEnRéseau Then
            ButRéseau.Visible = True
        End If


        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
        ' TabCtrls maps each box number to the TextBox at the same index; because ReDim runs
        ' without Preserve, the numbers not set here (5, 6, 10, 11, ...) stay Nothing.
        TabCtrls(1) = TextBox1
        TabCtrls(2) = TextBox2
        TabCtrls(3) = TextBox3
        TabCtrls(4) = TextBox4

        TabCtrls(7) = TextBox7
        TabCtrls(8) = TextBox8
        TabCtrls(9) = TextBox9

        TabCtrls(12) = TextBox12
        TabCtrls(13) = TextBox13
        TabCtrls(14) = TextBox14

        TabCtrls(17) = TextBox17
        TabCtrls(18) = TextBox18
        TabCtrls(19) = TextBox19

        TabCtrls(22) = TextBox22
        TabCtrls(23) = TextBox23
        TabCtrls(24) = TextBox24

        TabCtrls(37) = TextBox37
        TabCtrls(38) = TextBox38
        TabCtrls(39) = TextBox39

        TabCtrls(42) = TextBox42
        TabCtrls(43) = TextBox43
        TabCtrls(44) = TextBox44

        TabCtrls(47) = TextBox47
        TabCtrls(48) = TextBox48
        TabCtrls(49) = TextBox49

        TabCtrls(52) = TextBox52
        TabCtrls(53) = TextBox53
        TabCtrls(54) = TextBox54

        TabCtrls(67) = TextBox67
        TabCtrls(68) = TextBox68
        TabCtrls(69) = TextBox69
        TabCtrls(70) = TextBox70

        TabCtrls(73) = TextBox73
        TabCtrls(74) = TextBox74
        TabCtrls(75) = TextBox75
        TabCtrls(76) = TextBox76

        TabCtrls(79) = TextBox79
        TabCtrls(80) = TextBox80
        TabCtrls(81) = TextBox81
        TabCtrls(82) = TextBox82

        TabCtrls(85) = TextBox85
        TabCtrls(86) = TextBox86
        TabCtrls(87) = TextBox87
        TabCtrls(88) = TextBox88

        Poule = True
        '**********************************************************
        LabClassement.Text = TabLangCur(52)
        LabNom.Text = TabLangCur(104)
        LabRepos1.Text = TabLangCur(92)
        LabRepos2.Text = TabLangCur(92)
        LabCalc.Text = TabLangCur(138)

        ' Order matters here. The boxes are cleared and the saved panel and the Tab4DRresults
        ' results are reloaded. Only then are boxes 1-4 overwritten from the draw, so the names
        ' always come from gTab rather than from the saved panel.
        EffaceCTRLTEXTES(Me)
        AffichePanelEnregistré()
        ChargegTabresults(Tab4DRresults)

        ' TIRAGEorigin, taken from intINDtirage, is where this pool's draw starts in gTab, and the
        ' four entries are the next four slots; an origin of 120 fills the boxes from gTab(120) to
        ' gTab(123).
        TextBox1.Text = gTab(TIRAGEorigin + 0)
        TextBox2.Text = gTab(TIRAGEorigin + 1)
        TextBox3.Text = gTab(TIRAGEorigin + 2)
        TextBox4.Text = gTab(TIRAGEorigin + 3)


        ' ScanPourX runs after every box, names included, has been filled.
        ScanPourX(Poule4AvanceText, Me)


        If Not (boolImpMultiPoules) Then
            ' On a reload the form is shown here. WindowState is set to Normal first so that
            ' assigning Maximized is a real change and the window is maximized again.
            If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
            TextBox1.Focus() : TextBox1.SelectionLength = 0
        End If

        ' Tooltip delays are in milliseconds: a tip hides after 5 s, appears 0.1 s after hovering
        ' and 50 ms when moving between controls. ShowAlways keeps tips showing even when the form
        ' is not active.
        MestoolTip.AutoPopDelay = 5000
        MestoolTip.InitialDelay = 100
        MestoolTip.ReshowDelay = 50
        MestoolTip.ShowAlways = True

        ' Under boolJudoRegleINT the pool boxes' text colours are switched, red to black and black
        ' to blue, once everything has been filled.
        If boolJudoRegleINT Then PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Me)
    End Sub


    ''' <summary>
    ''' Opens match 1. The pool's saved sheet for that match is put back into the buffer,
    ''' LanceMatchPoule runs the match on the form through Poule4AvanceText, and
    ''' RangeDonDansTab4DRresults then stores the result.
    ''' </summary>
    Private Sub Lab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab1.Click
        RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 1)
        LanceMatchPoule(1, Me, Poule4AvanceText)
        RangeDonDansTab4DRresults(1)
    End Sub


    ''' <summary>
    ''' Label118 is a second click target that opens match 1 through Lab1_Click.
    ''' </summary>
    Private Sub Label118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label118.Click
        Lab1_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Same sequence as Lab1_Click, for match 2.
    ''' </summary>
    Private Sub Lab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab2.Click
        RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 2)
        LanceMatchPoule(2, Me, Poule4AvanceText)
        RangeDonDansTab4DRresults(2)
    End Sub


    ''' <summary>
    ''' Label119 opens match 2 the same way through Lab2_Click.
    ''' </summary>
    Private Sub Label119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label119.Click
        Lab2_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Same sequence as Lab1_Click, for match 3.
    ''' </summary>
    Private Sub Lab3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab3.Click
        RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 3)
        LanceMatchPoule(3, Me, Poule4AvanceText)
        RangeDonDansTab4DRresults(3)
    End Sub

End Class
