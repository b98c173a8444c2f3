''' <summary>
''' Runs a three-fighter pool: the bouts pair fighters 1–2, 3–1 and 2–3. Each bout is launched from
''' the grid labels, and its outcome goes into the grid, the results table and the gTab array. The
''' pool is then ranked and printed. Grid boxes map to gTab at fixed offsets (Text at 265 + n, Tag
''' at 365 + n), and SauvePanel followed by SavegTabDnsFich writes them to file after each bout and
''' on close. Under judo rules (gTab(5) = "1") FlipPointsMil2Pts swaps Text and Tag in the six
''' sub-point cells: Load leaves one form on display, and close flips it back before the final save.
''' </summary>
Public Class Form3

#Region " Déclarations "

    ''' <summary>
    ''' One row per bout (row = bout number − 1): columns 0–1 are the control numbers of the two
    ''' fighters' name boxes, 2–3 their points cells and 4–5 their sub-point cells. For example,
    ''' bout 1 opposes TextBox1 and TextBox2, with points in TextBox7/TextBox12 and sub-points in
    ''' TextBox37/TextBox42.
    ''' </summary>
    Protected Poule3AvanceText(,) As Integer = {{1, 2, 7, 12, 37, 42}, {3, 1, 17, 8, 47, 38}, {2, 3, 13, 18, 43, 48}}
    ''' <summary>
    ''' Report item numbers, parallel cell for cell to Poule3AvanceText, so the box
    ''' Poule3AvanceText(r, c) prints into item Poule3report(r, c).
    ''' </summary>
    Protected Poule3report(,) As Integer = {{45, 46, 48, 50, 53, 55}, {47, 45, 51, 49, 56, 54}, {46, 47, 81, 52, 83, 57}}
    ''' <summary>
    ''' One row per bout, only rows 0–2 used here: red name, white name, red win flag, white win
    ''' flag, winner's points, loser's points, all as strings.
    ''' </summary>
    Protected Tab3DRresults(5, 5) As String
    
#End Region

#Region " Suite à Form closing, Panel enregistré, ou bouton quitter "

    ''' <summary>
    ''' Refills the grid from gTab: TextBox n takes gTab(265 + n), and the six sub-point cells also
    ''' take their Tag from gTab(365 + n). SauvePanel is the exact inverse, so a box added to one
    ''' must be added to the other.
    ''' </summary>
    Private Sub AffichePanelEnregistré()

        TextBox1.Text = gTab(266)
        TextBox2.Text = gTab(267)
        TextBox3.Text = gTab(268)
        TextBox7.Text = gTab(272)
        TextBox8.Text = gTab(273)
        TextBox12.Text = gTab(277)
        TextBox13.Text = gTab(278)
        TextBox17.Text = gTab(282)
        TextBox18.Text = gTab(283)
        TextBox37.Text = gTab(302)
        TextBox37.Tag = gTab(402)
        TextBox38.Text = gTab(303)
        TextBox38.Tag = gTab(403)
        TextBox42.Text = gTab(307)
        TextBox42.Tag = gTab(407)
        TextBox43.Text = gTab(308)
        TextBox43.Tag = gTab(408)
        TextBox47.Text = gTab(312)
        TextBox47.Tag = gTab(412)
        TextBox48.Text = gTab(313)
        TextBox48.Tag = gTab(413)
        TextBox67.Text = gTab(332)
        TextBox68.Text = gTab(333)
        TextBox69.Text = gTab(334)
        TextBox73.Text = gTab(338)
        TextBox74.Text = gTab(339)
        TextBox75.Text = gTab(340)
        TextBox79.Text = gTab(344)
        TextBox80.Text = gTab(345)
        TextBox81.Text = gTab(346)
        TextBox85.Text = gTab(350)
        TextBox86.Text = gTab(351)
        TextBox87.Text = gTab(352)


    End Sub

    ''' <summary>
    ''' Writes the same boxes back at the same offsets, so whichever form FlipPointsMil2Pts left in
    ''' Text is what gets stored at 265 + n.
    ''' </summary>
    Private Sub SauvePanel()

        gTab(266) = TextBox1.Text
        gTab(267) = TextBox2.Text
        gTab(268) = TextBox3.Text
        gTab(272) = TextBox7.Text
        gTab(273) = TextBox8.Text
        gTab(277) = TextBox12.Text
        gTab(278) = TextBox13.Text
        gTab(282) = TextBox17.Text
        gTab(283) = TextBox18.Text
        gTab(302) = TextBox37.Text
        gTab(402) = TextBox37.Tag
        gTab(303) = TextBox38.Text
        gTab(403) = TextBox38.Tag
        gTab(307) = TextBox42.Text
        gTab(407) = TextBox42.Tag
        gTab(308) = TextBox43.Text
        gTab(408) = TextBox43.Tag
        gTab(312) = TextBox47.Text
        gTab(412) = TextBox47.Tag
        gTab(313) = TextBox48.Text
        gTab(413) = TextBox48.Tag
        gTab(332) = TextBox67.Text
        gTab(333) = TextBox68.Text
        gTab(334) = TextBox69.Text
        gTab(338) = TextBox73.Text
        gTab(339) = TextBox74.Text
        gTab(340) = TextBox75.Text
        gTab(344) = TextBox79.Text
        gTab(345) = TextBox80.Text
        gTab(346) = TextBox81.Text
        gTab(350) = TextBox85.Text
        gTab(351) = TextBox86.Text
        gTab(352) = TextBox87.Text

    End Sub

    ''' <summary>
    ''' Records bout NoMatch (1 to 3, to stay inside Poule3AvanceText) in row NoMatch − 1 from the
    ''' bout globals NomduRouge, NomDuBlanc, NomDuVainqueur and the points. It then saves to gTab
    ''' and to file, and calls BoutNetW when RemoteActif is set.
    ''' </summary>
    Private Sub RangeDonDansTab3DRresults(ByVal NoMatch As Int32)

        Tab3DRresults(NoMatch - 1, 0) = NomduRouge
        Tab3DRresults(NoMatch - 1, 1) = NomDuBlanc

        ' If the winner matches neither name, columns 2–5 keep what the row held before and only
        ' the names are refreshed.
        Select Case NomDuVainqueur
            Case NomduRouge
                Tab3DRresults(NoMatch - 1, 2) = "1"
                Tab3DRresults(NoMatch - 1, 3) = "0"
                Tab3DRresults(NoMatch - 1, 4) = PointsDuVainqueur
                Tab3DRresults(NoMatch - 1, 5) = PointsDuPerdant
            Case NomDuBlanc
                Tab3DRresults(NoMatch - 1, 2) = "0"
                Tab3DRresults(NoMatch - 1, 3) = "1"
                Tab3DRresults(NoMatch - 1, 4) = PointsDuVainqueur
                Tab3DRresults(NoMatch - 1, 5) = PointsDuPerdant
        End Select

        ' Under judo rules the points cells show the short points (ippon 10, waza-ari 7...) with
        ' the score in Tag, as Load and CLASS leave them (FlipPointsMil2Pts): the bout's two cells
        ' join them, so CLASS adds points and not scores.
        If gTab(5) = "1" And (NomDuVainqueur = NomduRouge Or NomDuVainqueur = NomDuBlanc) Then
            For Col As Integer = 4 To 5
                Dim Cel As Control = RenvoieCtrl(Poule3AvanceText(NoMatch - 1, Col), Me)
                Cel.Tag = Cel.Text
                Cel.Text = Mil2PtsSimple(Cel.Text)
            Next
        End If

        ' Order matters: results go into gTab first and the grid is rescanned. Only then does
        ' SauvePanel capture the grid and SavegTabDnsFich write everything to file.
        SauveResultsDsgTab(Tab3DRresults)
        ScanPourX(Poule3AvanceText, Me)
        SauvePanel()
        SavegTabDnsFich()

        If RemoteActif Then
            FrmTempPublic2.BoutNetW()
        End If

    End Sub

#End Region

#Region " Impression Report "

    ''' <summary>
    ''' Copies every grid value into the report's items and shows it in a modal viewer; in trial
    ''' mode it only shows a message. The report and viewer are disposed once the dialog closes.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click

        If ModeEssai Then
            MsgBox(TabLangCur(210))
            Exit Sub
        End If

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Dim Report3 = New Report3
        Dim frm = New Form2
        Dim Lig, ColxFois As Integer

        MetChDansItem(TextBox1.Text, 45, Report3)
        MetChDansItem(TextBox2.Text, 46, Report3)
        MetChDansItem(TextBox3.Text, 47, Report3)

        MetChDansItem(TextBox85.Text, 70, Report3)
        MetChDansItem(TextBox86.Text, 71, Report3)
        MetChDansItem(TextBox87.Text, 72, Report3)


        MetChDansItem(TextBox67.Text, 58, Report3)
        MetChDansItem(TextBox73.Text, 61, Report3)
        MetChDansItem(TextBox68.Text, 59, Report3)
        MetChDansItem(TextBox74.Text, 62, Report3)
        MetChDansItem(TextBox69.Text, 60, Report3)
        MetChDansItem(TextBox75.Text, 63, Report3)

        MetChDansItem(TextBox79.Text, 64, Report3)
        MetChDansItem(TextBox80.Text, 65, Report3)
        MetChDansItem(TextBox81.Text, 66, Report3)

        ' The 18 bout cells go through the two parallel tables; e.g. cell (0, 2) is TextBox7,
        ' which prints into item 48.
        For Lig = 0 To 2
            For ColxFois = 0 To 5
                MetChDansItem(RenvoieCtrl(Poule3AvanceText(Lig, ColxFois), Me).Text, Poule3report(Lig, ColxFois), Report3)
            Next
        Next

        TextesTradReportTab3(Report3)

        frm.CrystalReportViewer1.ReportSource = Report3
        frm.ShowDialog()

        System.Windows.Forms.Cursor.Current = Cursors.Default
        Report3.Dispose()
        frm.Dispose()

    End Sub

#End Region

#Region " Form Closed, Load "

    ''' <summary>
    ''' TextBox37 holding fewer than four characters is taken to mean the short judo points are on
    ''' display, so the cells are flipped back before the final save. Only TextBox37 is tested, so
    ''' the six cells must all be in the same form.
    ''' </summary>
    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        If Len(TextBox37.Text) < 4 And gTab(5) = "1" Then
            FlipPointsMil2Pts()
        End If

        SauvePanel()
        SavegTabDnsFich()
        ' Poule is set again by Load.
        Poule = False

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while it is filled and is shown at the end. Load also runs again
        ' from ButRéseau and Alt+F.
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()
        AjusteAffichageTabs(Me)

        If OuvertEnRéseau Then
            ButRéseau.Visible = True
        End If

        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
        ' TabCtrls is indexed by box number, matching the numbers in Poule3AvanceText and the gTab
        ' offsets. Since ReDim without Preserve clears the array, slots with no box stay Nothing.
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

        Me.Text = NomCat & " - " & Title
        LabClassement.Text = TabLangCur(52)
        LabNom.Text = TabLangCur(104)
        LabRepos1.Text = TabLangCur(92)
        LabRepos2.Text = TabLangCur(92)
        LabCalc.Text = TabLangCur(138)

        EffaceCTRLTEXTES(Me)
        AffichePanelEnregistré()
        ChargegTabresults(Tab3DRresults)

        ' These names from gTab(74)–gTab(76) replace the ones AffichePanelEnregistré just loaded
        ' from gTab(266)–gTab(268).
        TextBox1.Text = gTab(74)
        TextBox2.Text = gTab(75)
        TextBox3.Text = gTab(76)

        ' The loaded cells hold gTab(265 + n) in Text; this flip puts gTab(365 + n) on display
        ' instead.
        If gTab(5) = "1" Then
            FlipPointsMil2Pts()
        End If

        ScanPourX(Poule3AvanceText, Me)

        If boolJudoRegleINT Then
            PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Me)
        End If

        ' On a reload the form is shown again. Passing through Normal makes the Maximized
        ' assignment a real state change.
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        TextBox1.Focus()
        TextBox1.SelectionLength = 0

    End Sub

#End Region

#Region " Lancement Matchs "

    ''' <summary>
    ''' LanceMatchPoule runs the bout from the grid, then RangeDonDansTab3DRresults records it under
    ''' the same bout number.
    ''' </summary>
    Private Sub Lab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab1.Click
     
        LanceMatchPoule(1, Me, Poule3AvanceText)
        RangeDonDansTab3DRresults(1)

    End Sub

    ''' <summary>
    ''' Label118, Label119 and Label120 are second click targets for bouts 1, 2 and 3.
    ''' </summary>
    Private Sub Label118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label118.Click
        Lab1_Click(sender, e)
    End Sub

    Private Sub Lab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab2.Click

        LanceMatchPoule(2, Me, Poule3AvanceText)
        RangeDonDansTab3DRresults(2)

    End Sub

    Private Sub Label119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label119.Click
        Lab2_Click(sender, e)
    End Sub

    Private Sub Lab3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab3.Click

        LanceMatchPoule(3, Me, Poule3AvanceText)
        RangeDonDansTab3DRresults(3)

    End Sub

    Private Sub Label120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label120.Click
        Lab3_Click(sender, e)
    End Sub

#End Region

#Region " Calcul et Classement "

    ''' <summary>
    ''' Totals each fighter's points and sub-points, takes a first placing from the combined totals,
    ''' then a final placing through TabDécisionPouleDe3. Places end up in TextBox79–81 and the
    ''' ranked names in TextBox85–87.
    ''' </summary>
    Private Sub CalcSP()

        Dim CelSP1, CelSP2, CelSP3 As String
        Dim Pl, PlaceCar, NomDuX As String
        Dim Cpt As Integer

        'Si les pts de chaque case sont de 7 ou 5 => on intervertit ces pts sur la grille 3xdCs
        If Len(TextBox37.Text) > 3 And gTab(5) = "1" Then
            FlipPointsMil2Pts()
        End If

        'Les sous points
        TextBox73.Text = CalcS(Me, 2, 37, 38, 39, 40, 41, 0)
        TextBox74.Text = CalcS(Me, 2, 42, 43, 44, 45, 46, 0)
        TextBox75.Text = CalcS(Me, 2, 47, 48, 49, 50, 51, 0)

        'Les points
        TextBox67.Text = CalcS(Me, 2, 7, 8, 9, 10, 11, 0)
        TextBox68.Text = CalcS(Me, 2, 12, 13, 14, 15, 16, 0)
        TextBox69.Text = CalcS(Me, 2, 17, 18, 19, 20, 21, 0)


        'Les sous pts et les pts sont ajoutés entre eux-mêmes
        CelSP1 = TextBox73.Text
        ' Points and sub-points are combined into one sortable number. For example, 2 points with
        ' 17 sub-points give 20017, which beats 1 point with 90 sub-points (10090), as long as
        ' sub-points stay under 10000.
        TextBox73.Text = IntNz(TextBox67.Text) * 10000 + IntNz(CelSP1)
        CelSP2 = TextBox74.Text
        TextBox74.Text = IntNz(TextBox68.Text) * 10000 + IntNz(CelSP2)
        CelSP3 = TextBox75.Text
        TextBox75.Text = IntNz(TextBox69.Text) * 10000 + IntNz(CelSP3)

        'La procédure Place crée la place
        Pl = Place(Me, 3, 73, 74, 75, 76, 77, 78)

        'tb73, 74 , 75 sont remis à la normale -> cad la total des points... et non celui additionné avec les sous pts...
        TextBox73.Text = CelSP1
        TextBox74.Text = CelSP2
        TextBox75.Text = CelSP3
        ' Pl holds one place digit per fighter; Pl = "213" makes fighter 1 second, fighter 2 first
        ' and fighter 3 third.
        TextBox79.Text = Mid(Pl, 1, 1)
        TextBox80.Text = Mid(Pl, 2, 1)
        TextBox81.Text = Mid(Pl, 3, 1)

        ' RenvoieCtrl(Cpt) is name box Cpt, so each name lands in the result box for its place.
        For Cpt = 1 To 3
            PlaceCar = Mid(Pl, Cpt, 1)
            NomDuX = RenvoieCtrl(Cpt, Me).Text
            Select Case PlaceCar
                Case "1"
                    TextBox85.Text = NomDuX
                Case "2"
                    TextBox86.Text = NomDuX
                Case "3"
                    TextBox87.Text = NomDuX
            End Select

        Next

        'Classer les combattants OBLIGATOIRE
        '______________________________________

        SauvePanel()
        ' One row per fighter n (0–2): name, points total, full-ippon count over gTab(302 + 5n) to
        ' gTab(306 + 5n) (TextBox37–41 for fighter 0), and sub-point total. It reads the gTab
        ' values SauvePanel has just written.
        Dim NumeroDuComb As Integer
        For NumeroDuComb = 0 To 2
            TabDécisionPouleDe3(NumeroDuComb, 0) = gTab(266 + NumeroDuComb)
            TabDécisionPouleDe3(NumeroDuComb, 1) = gTab(332 + NumeroDuComb)
            TabDécisionPouleDe3(NumeroDuComb, 2) = NbDeFullIpponDansGTabDeXàY(302 + NumeroDuComb * 5, 302 + NumeroDuComb * 5 + 4)
            TabDécisionPouleDe3(NumeroDuComb, 3) = gTab(338 + NumeroDuComb)
        Next

        TrieTabDécisionPouleParNbDeVictoires(TabDécisionPouleDe3)
        'Appel de la procedure qui rajoute 1 Vict. au gagnant d'un match entre deux qui ont le même nb de Victoires.
        Met1VictDePlusAuVainqDeMemeNiveau(TabDécisionPouleDe3)

        ' The final places come from TabDécisionPouleDe3 and overwrite those Place wrote into
        ' TextBox79–81 above.
        TextBox79.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox1.Text)
        Pl = ""
        Pl = Pl & Trim(TextBox79.Text)

        TextBox80.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox2.Text)
        Pl = Pl & Trim(TextBox80.Text)

        TextBox81.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox3.Text)
        Pl = Pl & Trim(TextBox81.Text)

        Pl = Met0auxDoublés(Pl)


        TextBox85.Text = ""
        TextBox86.Text = ""
        TextBox87.Text = ""

        Dim i As Integer
        For i = 1 To 3
            PlaceCar = Mid(Pl, i, 1)
            NomDuX = RenvoieCtrl(i, Me).Text
            Select Case PlaceCar
                ' A place of 0 marks result slot i as "nc" only while it is empty; a later fighter
                ' with a real place can still overwrite that slot.
                Case "0"
                    If Trim(RenvoieCtrl(84 + i, Me).Text) = "" Then
                        RenvoieCtrl(84 + i, Me).Text = "nc"
                    End If
                Case "1"
                    TextBox85.Text = SortieDePoule(NomDuX)
                Case "2"
                    TextBox86.Text = SortieDePoule(NomDuX)
                Case "3"
                    TextBox87.Text = SortieDePoule(NomDuX)
            End Select

        Next

        'Remplacement des chaines vides par Non Classés
        For i = 85 To 87
            If Trim(RenvoieCtrl(i, Me).Text) = "" Then
                RenvoieCtrl(i, Me).Text = "nc"
            End If
        Next

    End Sub

    ''' <summary>
    ''' In team mode it ranks on a single combined key; otherwise it runs CalcSP twice, the second
    ''' run starting from the cells as the first left them.
    ''' </summary>
    Private Sub Label134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label134.Click

        Dim ptsQuiSeSuiventTries(), CtrlQuiSeSuiventTries() As System.Windows.Forms.Control
        Dim Comb1, Comb2, Comb3 As Integer
        Dim PtsTries() As Integer
        Dim TabQuiSeSuiventTries() As String

        If b_Equipe Then
            TextBox67.Text = Val(TextBox7.Text) + Val(TextBox8.Text)
            TextBox73.Text = Val(TextBox37.Text) + Val(TextBox38.Text)
            TextBox68.Text = Val(TextBox12.Text) + Val(TextBox13.Text)
            TextBox74.Text = Val(TextBox42.Text) + Val(TextBox43.Text)
            TextBox69.Text = Val(TextBox17.Text) + Val(TextBox18.Text)
            TextBox75.Text = Val(TextBox47.Text) + Val(TextBox48.Text)

            ' Key = (points × 1,000,000 + sub-points) × 10 + fighter index; e.g. fighter index 1
            ' with 2 points and 15 sub-points gives 20000151. The descending sort puts the best
            ' fighter first and, on equal totals, the higher index first.
            PtsTries = New Integer() _
            {CInt(((Val(TextBox67.Text) * 1000000) + Val(TextBox73.Text)) * 10), _
            CInt((((Val(TextBox68.Text) * 1000000) + Val(TextBox74.Text)) * 10) + 1), _
            CInt((((Val(TextBox69.Text) * 1000000) + Val(TextBox75.Text)) * 10) + 2)}

            System.Array.Sort(PtsTries)
            System.Array.Reverse(PtsTries)

            TabQuiSeSuiventTries = New String() _
            {Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(PtsTries(0))), _
            Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(PtsTries(1))), _
            Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(PtsTries(2)))}

            ' The last character of each padded key is the fighter index 0–2, recovered because it
            ' was added as the units digit.
            Comb1 = CInt(Mid(TabQuiSeSuiventTries(0), Len(TabQuiSeSuiventTries(0))))
            Comb2 = CInt(Mid(TabQuiSeSuiventTries(1), Len(TabQuiSeSuiventTries(1))))
            Comb3 = CInt(Mid(TabQuiSeSuiventTries(2), Len(TabQuiSeSuiventTries(2))))

            ptsQuiSeSuiventTries = New System.Windows.Forms.Control() _
                    {TextBox1, TextBox2, TextBox3}

            CtrlQuiSeSuiventTries = New System.Windows.Forms.Control() _
                    {TextBox79, TextBox80, TextBox81}

            ' Comb1 to Comb3 index both arrays: the place number goes in that fighter's place box,
            ' and its name goes in the result box for that place.
            CtrlQuiSeSuiventTries(Comb1).Text = "1"
            TextBox85.Text = ptsQuiSeSuiventTries(Comb1).Text
            CtrlQuiSeSuiventTries(Comb2).Text = "2"
            TextBox86.Text = ptsQuiSeSuiventTries(Comb2).Text
            CtrlQuiSeSuiventTries(Comb3).Text = "3"
            TextBox87.Text = ptsQuiSeSuiventTries(Comb3).Text


        Else
            CalcSP()
            CalcSP()
        End If

    End Sub

    Private Sub LabCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabCalc.Click

        CalcSP()

    End Sub

#End Region

#Region "Cas spécifique du Poule 3 : flip si 7/5pts"

    ''' <summary>
    ''' Swaps Text and Tag in the six sub-point cells. A second call undoes the first, so callers
    ''' test TextBox37's length to know which form is on display; LabRGC toggles without that test.
    ''' </summary>
    Private Sub FlipPointsMil2Pts()

        Dim tempTag As String

        tempTag = TextBox37.Tag
        TextBox37.Tag = TextBox37.Text
        TextBox37.Text = tempTag

        tempTag = TextBox38.Tag
        TextBox38.Tag = TextBox38.Text
        TextBox38.Text = tempTag

        tempTag = TextBox42.Tag
        TextBox42.Tag = TextBox42.Text
        TextBox42.Text = tempTag

        tempTag = TextBox43.Tag
        TextBox43.Tag = TextBox43.Text
        TextBox43.Text = tempTag

        tempTag = TextBox47.Tag
        TextBox47.Tag = TextBox47.Text
        TextBox47.Text = tempTag

        tempTag = TextBox48.Tag
        TextBox48.Tag = TextBox48.Text
        TextBox48.Text = tempTag


    End Sub

    Private Sub LabRGC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabRGC.Click
        FlipPointsMil2Pts()
    End Sub

#End Region

    ''' <summary>
    ''' Acts only when the form was opened over the network: it calls BoutNetW, then Load refills
    ''' the form from gTab.
    ''' </summary>
    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        If Not OuvertEnRéseau Then
            Exit Sub
        End If

        FrmTempPublic2.BoutNetW()
        Form3_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Escape closes the form, so FormClosed runs and saves. F9 opens the magnifier modally and
    ''' disposes it once it is closed.
    ''' </summary>
    Private Sub Form3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select

        ' ModifierKeys must equal Keys.Alt exactly, so Alt combined with other modifiers does
        ' nothing. Alt+F calls FusionAvecgPthFichCat and then reloads the form, and Alt+E calls
        ' CopieVers.
        Select Case Control.ModifierKeys
            Case Keys.Alt
                Select Case e.KeyCode
                    Case Keys.F
                        FusionAvecgPthFichCat()
                        Form3_Load(sender, e)

                    Case Keys.E
                        CopieVers()
                End Select

        End Select

    End Sub

    Private Sub LabClasAide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClasAide.Click
        Dim Frm As New FrmClass
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    ''' <summary>
    ''' TabResultRGCdansPoule runs only for rule modes "1", "3" and "4" in gTab(5); in any other
    ''' mode the click does nothing.
    ''' </summary>
    Private Sub LabRGS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabRGS.Click
        If gTab(5) = "1" Or gTab(5) = "3" Or gTab(5) = "4" Then
            TabResultRGCdansPoule()
        End If
    End Sub
End Class
