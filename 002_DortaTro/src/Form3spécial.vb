' Drives the entry form for a pool of three competitors. It restores the pool's saved state from
' gTab(404 + int_num_de_Poule_en_cours), runs the three matches, computes ranks and prints a
' report. Pool state travels as one @-separated string that ChSavePoule4PourTableauDePoules builds
' and RemetDonnéesDeCHDansLesControles reads back, so both must keep the same field positions.
' Text boxes are addressed by name and by number: TabCtrls, Poule3AvanceText and the CalcS and
' Place calls all use the number in the box's name. Loading clears the boxes, restores the saved
' string and then overwrites the three names from the draw; match clicks, calculations and closing
' save the string back through SauvePanel.
Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class Form3spécial
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Starts at 74 but is replaced by intINDtirage() on every load; the three competitor names are
    ''' read from gTab at this index and the next two.
    ''' </summary>
    Dim TIRAGEorigin As Integer = 74

    ''' <summary>
    ''' Restores the stored string for the current pool. A blank or whitespace-only slot leaves the
    ''' boxes untouched, and after Load's EffaceCTRLTEXTES that means empty.
    ''' </summary>
    Private Sub AffichePanelEnregistré()
        Dim strPouleCH As String
        strPouleCH = gTab(404 + int_num_de_Poule_en_cours)

        If Trim$(strPouleCH) = "" Then
        Else
            RemetDonnéesDeCHDansLesControles(strPouleCH)
        End If
    End Sub

    ''' <summary>
    ''' Splits CH on @ and copies fields into boxes by fixed position, skipping the filler
    ''' positions; CH needs at least 55 fields (indices 0 to 54) for these reads. The layout matches
    ''' the writer, so index 13 is TextBox1, 19 is TextBox67 and 25 is TextBox73.
    ''' </summary>
    Public Sub RemetDonnéesDeCHDansLesControles(ByVal CH As String)
        Dim TabRef As Array
        Dim Ctrl As Control
        TabRef = Split(CH, "@")
        Labelc2.Text = TabRef(2)
        Labelc1.Text = TabRef(3)
        Labelc3g.Text = TabRef(4)
        TextBox85.Text = TabRef(7)
        TextBox86.Text = TabRef(8)
        TextBox87.Text = TabRef(9)
        TextBox1.Text = TabRef(13)
        TextBox7.Text = TabRef(14)
        TextBox8.Text = TabRef(15)
        TextBox67.Text = TabRef(19)
        TextBox37.Text = TabRef(20)
        TextBox38.Text = TabRef(21)
        TextBox73.Text = TabRef(25)
        TextBox79.Text = TabRef(26)
        TextBox2.Text = TabRef(27)
        TextBox12.Text = TabRef(28)
        TextBox13.Text = TabRef(29)
        TextBox68.Text = TabRef(33)
        TextBox42.Text = TabRef(34)
        TextBox43.Text = TabRef(35)
        TextBox74.Text = TabRef(39)
        TextBox80.Text = TabRef(40)
        TextBox3.Text = TabRef(41)
        TextBox17.Text = TabRef(42)
        TextBox18.Text = TabRef(43)
        TextBox69.Text = TabRef(47)
        TextBox47.Text = TabRef(48)
        TextBox48.Text = TabRef(49)
        TextBox75.Text = TabRef(53)
        TextBox81.Text = TabRef(54)

        ' Only direct children of the form are visited. Each control whose Tag passes
        ' PourcentDansTag gets its Tag rebuilt from its restored text through Mil2PtsSimple, and
        ' the % marker is appended so later tag checks still find it.
        For Each Ctrl In Me.Controls
            If PourcentDansTag(Ctrl.Tag) = True Then
                Ctrl.Tag = Mil2PtsSimple(Ctrl.Text) & "%"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the 97-field string stored per pool: a constant 3, the three label texts, the
    ''' placings 85–87, then one block per competitor with single-space fillers between. Each block
    ''' holds the name, two boxes of the 7–18 range, total box 67–69, two boxes of the 37–48 range,
    ''' box 73–75 and rank box 79–81. The string ends with 42 filler fields.
    ''' </summary>
    Public Function ChSavePoule4PourTableauDePoules() As String
        ' When bMillièmesEnCours is False the form is switched through
        ' Bascule_Mill_Points_dans_Frm before any box is read, so the saved texts are those of the
        ' switched display; the switch is not undone here.
        If bMillièmesEnCours = False Then
            Bascule_Mill_Points_dans_Frm(Me)
        End If
        Dim TabControlesPoule As String = ""

        TabControlesPoule = "3" & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & Labelc2.Text & "@"
        TabControlesPoule = TabControlesPoule & Labelc1.Text & "@"
        TabControlesPoule = TabControlesPoule & Labelc3g.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox85.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox86.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox87.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox1.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox7.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox8.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox67.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox37.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox38.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox73.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox79.Text & "@"

        TabControlesPoule = TabControlesPoule & TextBox2.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox12.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox13.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox68.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox42.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox43.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox74.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox80.Text & "@"

        TabControlesPoule = TabControlesPoule & TextBox3.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox17.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox18.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox69.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox47.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox48.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & TextBox75.Text & "@"
        TabControlesPoule = TabControlesPoule & TextBox81.Text & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"

        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        TabControlesPoule = TabControlesPoule & " " & "@"
        ' The last field gets no @, so Split returns exactly 97 items rather than an extra empty
        ' one.
        TabControlesPoule = TabControlesPoule & " "

        ChSavePoule4PourTableauDePoules = TabControlesPoule
    End Function

    Private Sub SauvePanel()
        Dim boolMilEnCours As Boolean = False

        gTab(404 + int_num_de_Poule_en_cours) = ChSavePoule4PourTableauDePoules()

        ' When gTab(5) is "1" and isMil_dans_TextBox_de_Poules_spéciale reports False, the form is
        ' switched and the string written above is overwritten with the switched texts. The switch
        ' is then undone, so the display is left as it was found. Otherwise the second write just
        ' repeats the first.
        If gTab(5) = "1" And isMil_dans_TextBox_de_Poules_spéciale(Me) = False Then
            Bascule_Mill_Points_dans_Frm(Me)
            boolMilEnCours = True
        End If
        gTab(404 + int_num_de_Poule_en_cours) = ChSavePoule4PourTableauDePoules()

        If boolMilEnCours = True Then
            Bascule_Mill_Points_dans_Frm(Me)
        End If
    End Sub

    ''' <summary>
    ''' Runs after a match. It stores the match sheet for the pool and the global NumMatch,
    ''' refreshes the boxes from Poule3AvanceText through ScanPourX and saves the pool string. It
    ''' then writes the championship file and calls BoutNetW when RemoteActif. SauvePanel runs
    ''' before SauvegardeDuFichierChp, so the file write comes after gTab holds the refreshed
    ''' string.
    ''' </summary>
    Private Sub RangeDonDansTab3DRresults(ByVal NoMatch As Integer)
        SaveFeuilleDeMatchePOULE_DE_TAB_noPoule_noMatch(int_num_de_Poule_en_cours, CInt(NumMatch))
        ScanPourX(Poule3AvanceText, Me)
        SauvePanel()
        SauvegardeDuFichierChp()
        If RemoteActif = True Then
            FrmTempPublic2.BoutNetW()
        End If
    End Sub

    ''' <summary>
    ''' Each row is one match in play order. It holds the two competitor boxes (1 v 2, 3 v 1, 2 v
    ''' 3), then each side's box in the 7–18 range, then each side's box in the 37–48 range. Cell
    ''' (i, j) is printed to report item Poule3report(i, j), so both tables must keep the same 3 by
    ''' 6 shape.
    ''' </summary>
    Protected Poule3AvanceText(,) As Integer = {{1, 2, 7, 12, 37, 42}, {3, 1, 17, 8, 47, 38}, {2, 3, 13, 18, 43, 48}}
    Protected Poule3report(,) As Integer = {{45, 46, 48, 50, 53, 55}, {47, 45, 51, 49, 56, 54}, {46, 47, 81, 52, 83, 57}}
    ''' <summary>
    ''' Filled on each load by ChargegTabresults; the bounds are inclusive, so it is 6 by 6.
    ''' </summary>
    Protected Tab3DRresults(5, 5) As String ' Tableau des résultats des combats de la CURRENTE Poule 3 ( onglet 3)

    ''' <summary>
    ''' Fills a new Report3 item by item with MetChDansItem(text, item index, report), then either
    ''' prints it or shows it in Form2's viewer. In trial mode (ModeEssai) only a message appears
    ''' and no report is built.
    ''' </summary>
    Public Sub PictPrintIcon_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles PictPrintIcon.Click
        Dim i As Integer
        Dim j As Integer
        Dim RPTr3 As Report3
        Dim Repport3 As Form2

        If ModeEssai = True Then
            MsgBox(TabLangCur(210))
            Exit Sub
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        RPTr3 = New Report3
        Repport3 = New Form2

        MetChDansItem(TextBox1.Text, 45, RPTr3)
        MetChDansItem(TextBox2.Text, 46, RPTr3)
        MetChDansItem(TextBox3.Text, 47, RPTr3)
        MetChDansItem(TextBox85.Text, 70, RPTr3)
        MetChDansItem(TextBox86.Text, 71, RPTr3)
        MetChDansItem(TextBox87.Text, 72, RPTr3)

        MetChDansItem(TextBox67.Text, 58, RPTr3)
        MetChDansItem(TextBox73.Text, 61, RPTr3)
        MetChDansItem(TextBox68.Text, 59, RPTr3)
        MetChDansItem(TextBox74.Text, 62, RPTr3)
        MetChDansItem(TextBox69.Text, 60, RPTr3)
        MetChDansItem(TextBox75.Text, 63, RPTr3)
        MetChDansItem(TextBox79.Text, 64, RPTr3)
        MetChDansItem(TextBox80.Text, 65, RPTr3)
        MetChDansItem(TextBox81.Text, 66, RPTr3)

        ' Copies all 18 match cells. Cell (i, j) of Poule3AvanceText names the source box and the
        ' same cell of Poule3report names the report item; for example (1, 2) sends TextBox17 to
        ' item 51.
        For i = 0 To 2
            For j = 0 To 5
                MetChDansItem(RenvoieCtrl(Poule3AvanceText(i, j), Me).Text, Poule3report(i, j), RPTr3)
            Next
        Next

        ' Item 2 gets the category and pool number, and item 3 gets the date converted from
        ' gTab(4).
        MetChDansItem(NomCat & " Poule" & int_num_de_Poule_en_cours, 2, RPTr3)
        MetChDansItem(Title, 0, RPTr3)
        MetChDansItem(TabLangCur(36), 1, RPTr3)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, RPTr3)

        MetChDansItem(TabLangCur(92), 77, RPTr3)
        MetChDansItem(TabLangCur(92), 78, RPTr3)
        MetChDansItem(TabLangCur(91), 27, RPTr3)
        MetChDansItem(TabLangCur(52), 76, RPTr3)

        ' When several pools are being printed, the report goes straight to the printer with one
        ' copy, uncollated, all pages (0, 0) and no viewer. Otherwise the viewer dialog is modal,
        ' so both objects are disposed only after it closes. The wait cursor is reset only in the
        ' viewer branch.
        If boolImpMultiPoules = True Then
            RPTr3.PrintToPrinter(1, False, 0, 0)
        Else
            Repport3.CrystalReportViewer1.ReportSource = RPTr3
            Repport3.ShowDialog()
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
        RPTr3.Dispose()
        Repport3.Dispose()
    End Sub

    ''' <summary>
    ''' When TextBox37 holds fewer than 4 characters and gTab(5) is "1", the six point boxes are
    ''' flipped first, so the saved string carries the flipped texts. Then the pool string and gTab
    ''' are saved. Finally, the first place and a three-line ranking separated by vbCr are published
    ''' for the current pool.
    ''' </summary>
    Private Sub Form3spécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Len(TextBox37.Text) < 4 And gTab(5) = "1" Then
            Call FlipPointsMil2Pts()
        End If
        Call SauvePanel()
        Call SavegTabDnsFich()
        Poule = False
        strPremierDeLaPouleEnCours = TextBox85.Text
        tabstrClassementDeLaPouleEnCours(int_num_de_Poule_en_cours) = "1 - " & TextBox85.Text & vbCr & _
            "2 - " & TextBox86.Text & vbCr & _
            "3 - " & TextBox87.Text
    End Sub

    Public Sub Form3spécial_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        ' The form stays hidden during setup and is shown again below only when several pools are
        ' not being printed.
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()
        AjusteAffichageTabs(Me)
        ' The option label must contain "(", because the title keeps only the text before it; with
        ' no "(", InStr gives 0 and Mid$ gets length -1, which raises an error. Example: pool 2, a
        ' code 4 characters long and the label "Label (x)" give "<category> - 2 / 4  ( Label ) ".
        Me.Text = LibelléOptionTabDePoules(strCodeDuTableauDePoulesEnCours, "0")
        Me.Text = NomCat & " - " & int_num_de_Poule_en_cours & " / " & Len(strCodeDuTableauDePoulesEnCours) & "  ( " & _
            Mid$(Text, 1, InStr(Text, "(") - 1) & ") "
        TypTabDePoules = True
        ' TIRAGEorigin must be set here, before the names are read from gTab further down.
        TIRAGEorigin = intINDtirage()
        If OuvertEnRéseau = True Then ButRéseau.Visible = True

        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
        ' Each box goes at the index equal to the number in its name, so TabCtrls(n) is TextBoxn
        ' for each of the 27 text boxes this form uses.
        TabCtrls(1) = TextBox1
        TabCtrls(2) = TextBox2
        TabCtrls(3) = TextBox3
        TabCtrls(7) = TextBox7
        TabCtrls(8) = TextBox8
        TabCtrls(12) = TextBox12
        TabCtrls(13) = TextBox13
        TabCtrls(17) = TextBox17
        TabCtrls(18) = TextBox18
        TabCtrls(37) = TextBox37
        TabCtrls(38) = TextBox38
        TabCtrls(42) = TextBox42
        TabCtrls(43) = TextBox43
        TabCtrls(47) = TextBox47
        TabCtrls(48) = TextBox48
        TabCtrls(67) = TextBox67
        TabCtrls(68) = TextBox68
        TabCtrls(69) = TextBox69
        TabCtrls(73) = TextBox73
        TabCtrls(74) = TextBox74
        TabCtrls(75) = TextBox75
        TabCtrls(79) = TextBox79
        TabCtrls(80) = TextBox80
        TabCtrls(81) = TextBox81
        TabCtrls(85) = TextBox85
        TabCtrls(86) = TextBox86
        TabCtrls(87) = TextBox87
        Poule = True
        LabClassement.Text = TabLangCur(52)
        LabNom.Text = TabLangCur(104)
        LabRepos1.Text = TabLangCur(92)
        LabRepos2.Text = TabLangCur(92)
        LabCalc.Text = TabLangCur(138)
        ' Boxes are cleared before the saved string is restored, so a pool with no saved string
        ' starts empty rather than keeping earlier text.
        EffaceCTRLTEXTES(Me)
        AffichePanelEnregistré()

        ChargegTabresults(Tab3DRresults)

        ' The names are read from the draw after the saved string is restored, so they override
        ' any names stored in that string.
        TextBox1.Text = gTab(TIRAGEorigin + 0)
        TextBox2.Text = gTab(TIRAGEorigin + 1)
        TextBox3.Text = gTab(TIRAGEorigin + 2)

        ScanPourX(Poule3AvanceText, Me)

        If boolImpMultiPoules = False Then
            ' On a reload the window goes through Normal before Maximized, so the maximize is
            ' applied again even if the state was already Maximized.
            If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
            TextBox1.Focus()
            TextBox1.SelectionLength = 0
        End If

        If boolJudoRegleINT = True Then
            Call PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Me)
        End If
    End Sub

    ''' <summary>
    ''' Match 1 (row 0 of Poule3AvanceText) loads its stored sheet into the buffer, runs the match
    ''' and stores the results. Lab2 and Lab3 follow the same steps for matches 2 and 3, and
    ''' Label118, Label119 and Label120 forward to them.
    ''' </summary>
    Private Sub Lab1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Lab1.Click
        Call RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 1)
        LanceMatchPoule(1, Me, Poule3AvanceText)
        Call RangeDonDansTab3DRresults(1)
    End Sub

    Private Sub Label118_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Label118.Click
        Call Lab1_Click(eventSender, eventArgs)
    End Sub

    Private Sub Lab2_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Lab2.Click
        Call RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 2)
        LanceMatchPoule(2, Me, Poule3AvanceText)
        Call RangeDonDansTab3DRresults(2)
    End Sub

    Private Sub Label119_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Label119.Click
        Call Lab2_Click(eventSender, eventArgs)
    End Sub

    Private Sub Lab3_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Lab3.Click
        Call RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 3)
        LanceMatchPoule(3, Me, Poule3AvanceText)
        Call RangeDonDansTab3DRresults(3)
    End Sub
    Private Sub Label120_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Label120.Click
        Call Lab3_Click(eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' Ranks the three competitors twice: first through Place on combined scores, then through the
    ''' decision table TabDécisionPouleDe3. The second result replaces the first in boxes 79–81 and
    ''' 85–87. SauvePanel runs between the two, so the string saved here holds the first ranking.
    ''' </summary>
    Private Sub CalcSP()
        Dim PlaceCh As String
        Dim Rang As String
        Dim Cjt As String
        Dim Cpt As Integer

        ' CalcS fills each competitor's 73–75 box from its 37–41 group and its 67–69 box from its
        ' 7–11 group, with each group shifted by 5 per competitor.
        TextBox73.Text = CalcS(Me, 2, 37, 38, 39, 40, 41, 0)
        TextBox74.Text = CalcS(Me, 2, 42, 43, 44, 45, 46, 0)
        TextBox75.Text = CalcS(Me, 2, 47, 48, 49, 50, 51, 0)

        TextBox67.Text = CalcS(Me, 2, 7, 8, 9, 10, 11, 0)
        TextBox68.Text = CalcS(Me, 2, 12, 13, 14, 15, 16, 0)
        TextBox69.Text = CalcS(Me, 2, 17, 18, 19, 20, 21, 0)

        ' For Place only, each 73–75 box holds total × 10000 + its own value, so the 67–69 value
        ' decides and 73–75 breaks ties. For example, 2 and 15 give 20015, which beats 2 and 8 at
        ' 20008. This holds while the 73–75 values stay below 10000, and the raw values are
        ' restored right after Place.
        Dim tempPts73 As String = TextBox73.Text
        TextBox73.Text = IntNz(TextBox67.Text) * 10000.0F + IntNz(tempPts73)

        Dim tempPts74 As String = TextBox74.Text
        TextBox74.Text = IntNz(TextBox68.Text) * 10000.0F + IntNz(tempPts74)

        Dim tempPts75 As String = TextBox75.Text
        TextBox75.Text = IntNz(TextBox69.Text) * 10000.0F + IntNz(tempPts75)

        PlaceCh = Place(Me, 3, 73, 74, 75, 76, 77, 78)

        TextBox73.Text = tempPts73
        TextBox74.Text = tempPts74
        TextBox75.Text = tempPts75

        ' PlaceCh carries one rank digit per competitor in box order. With "213", TextBox1 is
        ' second, TextBox2 first and TextBox3 third.
        TextBox79.Text = Mid(PlaceCh, 1, 1)
        TextBox80.Text = Mid(PlaceCh, 2, 1)
        TextBox81.Text = Mid(PlaceCh, 3, 1)

        ' Writes each competitor's name into the placing box for its rank; any rank other than 1
        ' to 3 writes nothing.
        For Cpt = 1 To 3
            Rang = Mid(PlaceCh, Cpt, 1)
            Cjt = RenvoieCtrl(Cpt, Me).Text
            Select Case Rang
                Case "1"
                    TextBox85.Text = Cjt
                Case "2"
                    TextBox86.Text = Cjt
                Case "3"
                    TextBox87.Text = Cjt
            End Select
        Next Cpt

        SauvePanel()
        ' Array.Clear counts cells in row-major order, so every cell of every row is cleared
        ' here.
        Call Array.Clear(TabDécisionPouleDe3, 0, TabDécisionPouleDe3.Length)

        ' Each row holds one competitor's name, 67–69 total, FI count and 73–75 value.
        TabDécisionPouleDe3(0, 0) = TextBox1.Text
        TabDécisionPouleDe3(0, 1) = TextBox67.Text
        If InStr(TextBox37.Text, "FI") <> 0 Then TabDécisionPouleDe3(0, 2) = "1"
        ' The second FI check adds to the first. With both present the cell becomes Str$(2), which
        ' is " 2" with the leading space Str$ puts before non-negative numbers. With only the
        ' second present it becomes " 1", since the cleared cell reads as 0.
        If InStr(TextBox38.Text, "FI") <> 0 Then TabDécisionPouleDe3(0, 2) = Str$(Val(TabDécisionPouleDe3(0, 2)) + 1)
        TabDécisionPouleDe3(0, 3) = TextBox73.Text

        TabDécisionPouleDe3(1, 0) = TextBox2.Text
        TabDécisionPouleDe3(1, 1) = TextBox68.Text
        If InStr(TextBox42.Text, "FI") <> 0 Then TabDécisionPouleDe3(1, 2) = "1"
        If InStr(TextBox43.Text, "FI") <> 0 Then TabDécisionPouleDe3(1, 2) = Str$(Val(TabDécisionPouleDe3(1, 2)) + 1)
        TabDécisionPouleDe3(1, 3) = TextBox74.Text

        TabDécisionPouleDe3(2, 0) = TextBox3.Text
        TabDécisionPouleDe3(2, 1) = TextBox69.Text
        If InStr(TextBox47.Text, "FI") <> 0 Then TabDécisionPouleDe3(2, 2) = "1"
        If InStr(TextBox48.Text, "FI") <> 0 Then TabDécisionPouleDe3(2, 2) = Str$(Val(TabDécisionPouleDe3(2, 2)) + 1)
        TabDécisionPouleDe3(2, 3) = TextBox75.Text

        ' The table is sorted and adjusted by these two helpers before any placing is read from
        ' it.
        Call TrieTabDécisionPouleParNbDeVictoires(TabDécisionPouleDe3)
        Call Met1VictDePlusAuVainqDeMemeNiveau(TabDécisionPouleDe3)


        TextBox79.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox1.Text)
        PlaceCh = ""
        ' PlaceCh is rebuilt from the trimmed 79–81 boxes in competitor order, then passed through
        ' Met0auxDoublés before it drives the placing boxes.
        PlaceCh = PlaceCh & Trim$(TextBox79.Text)

        TextBox80.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox2.Text)
        PlaceCh = PlaceCh & Trim$(TextBox80.Text)

        TextBox81.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox3.Text)
        PlaceCh = PlaceCh & Trim$(TextBox81.Text)

        PlaceCh = Met0auxDoublés(PlaceCh)
        ' C85 C86 C87
        TextBox85.Text = ""
        TextBox86.Text = ""
        TextBox87.Text = ""
        For Cpt = 1 To 3
            Rang = Mid(PlaceCh, Cpt, 1)
            Cjt = RenvoieCtrl(Cpt, Me).Text

            ' Si zéro c'est nc
            Select Case Rang
                Case "0"
                    ' Rank 0 puts "nc" into box 84 + Cpt (85 to 87 for competitors 1 to 3) when
                    ' that box is empty. A later competitor ranked 1 to 3 can still overwrite that
                    ' box in this loop.
                    If Trim$(RenvoieCtrl(84 + Cpt, Me).Text) = "" Then RenvoieCtrl(84 + Cpt, Me).Text = "nc"
                Case "1"
                    TextBox85.Text = SortieDePoule(Cjt)
                Case "2"
                    TextBox86.Text = SortieDePoule(Cjt)
                Case "3"
                    TextBox87.Text = SortieDePoule(Cjt)
            End Select
        Next Cpt

        ' Any placing box still empty ends as "nc", so all three boxes hold text.
        For Cpt = 85 To 87
            If Trim$(RenvoieCtrl(Cpt, Me).Text) = "" Then
                RenvoieCtrl(Cpt, Me).Text = "nc"
            End If
        Next

    End Sub

    ''' <summary>
    ''' In team mode (b_Equipe), ranks come from plain sums per competitor: total = 7+8, 12+13 or
    ''' 17+18, and points = 37+38, 42+43 or 47+48. Otherwise the form is switched back if it shows
    ''' the mil display, and CalcSP runs. Both paths then save the pool string and the championship
    ''' file.
    ''' </summary>
    Private Sub Label134_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Label134.Click
        If b_Equipe = True Then ' (il n'y a pas de cnv à Mil si Equipe)
            TextBox67.Text = (Val(TextBox7.Text) + Val(TextBox8.Text))
            TextBox73.Text = Val(TextBox37.Text) + Val(TextBox38.Text)
            TextBox68.Text = Val(TextBox12.Text) + Val(TextBox13.Text)
            TextBox74.Text = Val(TextBox42.Text) + Val(TextBox43.Text)
            TextBox69.Text = Val(TextBox17.Text) + Val(TextBox18.Text)
            TextBox75.Text = Val(TextBox47.Text) + Val(TextBox48.Text)

            Dim Tab2DValeurs(2) As Integer
            ' Each key packs total, points and competitor index as (total × 1000000 + points) × 10
            ' + index. Example: total 2 and points 15 for competitor 0 give 20000150, and total 1
            ' and points 20 for competitor 1 give 10000201. After sorting descending, the last
            ' digit of each key lists competitors from first to third. Equal total and points put
            ' the higher index first.
            Tab2DValeurs(0) = ((Val(TextBox67.Text) * 1000000! + Val(TextBox73.Text)) * 10) + 0
            Tab2DValeurs(1) = ((Val(TextBox68.Text) * 1000000! + Val(TextBox74.Text)) * 10) + 1
            Tab2DValeurs(2) = ((Val(TextBox69.Text) * 1000000! + Val(TextBox75.Text)) * 10) + 2

            Call Array.Sort(Tab2DValeurs)
            Call Array.Reverse(Tab2DValeurs)
            Dim TabAFX(2) As String
            TabAFX(0) = Complète_à_8_ou_6_cars_avec_des_0_devant(Tab2DValeurs(0))
            TabAFX(1) = Complète_à_8_ou_6_cars_avec_des_0_devant(Tab2DValeurs(1))
            TabAFX(2) = Complète_à_8_ou_6_cars_avec_des_0_devant(Tab2DValeurs(2))

            Dim i, j, k As Integer
            ' The competitor index is read back as the last character of each padded key.
            i = CInt(Mid(TabAFX(0), Len(TabAFX(0))))
            j = CInt(Mid(TabAFX(1), Len(TabAFX(1))))
            k = CInt(Mid(TabAFX(2), Len(TabAFX(2))))

            Dim TabVarMoch(2) As Control
            TabVarMoch(0) = TextBox1
            TabVarMoch(1) = TextBox2
            TabVarMoch(2) = TextBox3

            Dim TabBox79_81(2) As Control
            TabBox79_81(0) = TextBox79
            TabBox79_81(1) = TextBox80
            TabBox79_81(2) = TextBox81

            ' i, j and k are competitor indices in rank order; the same index selects that
            ' competitor's name box and its 79–81 rank box.
            TabBox79_81(i).Text = "1"
            TextBox85.Text = TabVarMoch(i).Text
            TabBox79_81(j).Text = "2"
            TextBox86.Text = TabVarMoch(j).Text
            TabBox79_81(k).Text = "3"
            TextBox87.Text = TabVarMoch(k).Text

        Else
            If isMil_dans_TextBox_de_Poules_spéciale(Me) = True Then Bascule_Mill_Points_dans_Frm(Me)

            CalcSP()

            Call CalcSP()
        End If
        SauvePanel()
        SauvegardeDuFichierChp()

    End Sub

    ''' <summary>
    ''' CalcSP saves the pool string itself, but the championship file is not written on this path.
    ''' </summary>
    Private Sub LabCalc_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles LabCalc.Click
        Call CalcSP()
    End Sub

    ''' <summary>
    ''' Swaps Text and Tag of the six point boxes 37, 38, 42, 43, 47 and 48: the Tag gets the old
    ''' text plus "%", and the text gets the old Tag without "%". With text "7" and Tag "700%", one
    ''' call gives text "700" and Tag "7%". A second call restores the first state, provided the
    ''' text itself holds no "%".
    ''' </summary>
    Private Sub FlipPointsMil2Pts()
        Dim PtsDiv100 As String
        PtsDiv100 = TextBox37.Tag
        TextBox37.Tag = TextBox37.Text & "%"
        TextBox37.Text = Replace(PtsDiv100, "%", "")
        PtsDiv100 = TextBox38.Tag
        TextBox38.Tag = TextBox38.Text & "%"
        TextBox38.Text = Replace(PtsDiv100, "%", "")
        PtsDiv100 = TextBox42.Tag
        TextBox42.Tag = TextBox42.Text & "%"
        TextBox42.Text = Replace(PtsDiv100, "%", "")
        PtsDiv100 = TextBox43.Tag
        TextBox43.Tag = TextBox43.Text & "%"
        TextBox43.Text = Replace(PtsDiv100, "%", "")
        PtsDiv100 = TextBox47.Tag
        TextBox47.Tag = TextBox47.Text & "%"
        TextBox47.Text = Replace(PtsDiv100, "%", "")
        PtsDiv100 = TextBox48.Tag
        TextBox48.Tag = TextBox48.Text & "%"
        TextBox48.Text = Replace(PtsDiv100, "%", "")
    End Sub

    Private Sub LabRGC_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles LabRGC.Click
        Call FlipPointsMil2Pts()
    End Sub

    ''' <summary>
    ''' Runs only when the form was opened over the network: it calls FrmTempPublic2.BoutNetW, then
    ''' reruns the Load handler so the boxes are rebuilt from gTab.
    ''' </summary>
    Private Sub ButRéseau_Click(sender As Object, e As EventArgs) Handles ButRéseau.Click
        If OuvertEnRéseau = False Then Exit Sub

        FrmTempPublic2.BoutNetW()
        Form3spécial_Load(sender, e)
    End Sub

    Private Sub Form3spécial_KeyUp(ByVal Sender As Object, ByVal ke As KeyEventArgs) Handles Me.KeyUp

        ' This Select ignores modifiers, so Alt+Escape also closes the form and Alt+F9 also
        ' toggles the loupe.
        Select Case ke.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                ' F9 opens the loupe modally when none is open, and otherwise closes it.
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select

        If ke.Modifiers = Keys.Alt Then

            Select Case ke.KeyCode
                Case Keys.F
                    ' After FusionAvecgPthFichCat, the Load handler reruns and rebuilds the boxes
                    ' from gTab.
                    FusionAvecgPthFichCat()
                    Form3spécial_Load(Sender, ke)
                Case Keys.E
                    CopieVers()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shows FrmClass modally and disposes it once it closes.
    ''' </summary>
    Private Sub LabClasAide_Click(sender As Object, e As EventArgs) Handles LabClasAide.Click
        Dim FormClasAide As New FrmClass
        FormClasAide.ShowDialog()
        FormClasAide.Dispose()
    End Sub
End Class
