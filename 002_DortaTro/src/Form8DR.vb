' Runs the bracket sheet for an eight-competitor draw. Names sit in 42 text boxes, and each bout
' is started from a clickable label. Every result is recorded on screen and in the shared gTab
' array, which is then written to file. On load, stored texts come back from gTab and the
' first-round names from gTab(74) to gTab(81). Empty draw slots get a dash placeholder and their
' bout is launched at once, and stored 3/4 and 5/6 playoff results are replayed into the placing
' boxes. Bout handlers call LanceMatchNo or LanceMatchSimple, then RangeDonDansTab8DRresults
' stores the row, saves gTab, writes the file and calls BoutNetW in remote mode.
Imports DortaTro.Moduletestparam
Imports DortaTro.ModLangages
Imports DortaTro.ModInit
Imports DortaTro.ModOptions
Imports DortaTro.ModSécurité
Imports DortaTro.ModReports
Imports DortaTro.ModuleAffichage

''' <summary>
''' Apart from the three tables below, the form works through shared variables and routines in the
''' imported modules, such as gTab, NomduRouge, NomDuVainqueur and TabCtrls.
''' </summary>
Public Class Form8DR
    ''' <summary>
    ''' Eleven rows of four TextBox numbers, all between 1 and 42, the range TabCtrls is filled with
    ''' in Load; the whole table goes to LanceMatchNo with the bout number. The first three columns
    ''' agree with the double-click shortcuts: row 0 {1, 2, 9} pairs TextBox1 and TextBox2 and both
    ''' copy into TextBox9, and row 10 {13, 14, 15} pairs TextBox13 and TextBox14, which feed
    ''' TextBox15.
    ''' </summary>
    Protected Tab8DRAvanceText(,) As Integer = {{1, 2, 9, 22}, {3, 4, 10, 23}, {5, 6, 11, 24}, {7, 8, 12, 25}, {9, 10, 13, 26}, {11, 12, 14, 27}, {16, 17, 20, 29}, {18, 19, 21, 30}, {20, 37, 39, 41}, {21, 38, 40, 42}, {13, 14, 15, 28}}
    ''' <summary>
    ''' Bounds (12, 3) give 13 rows of 4 columns. Row n-1 holds bout n as red name, white name,
    ''' winner name and "winner points / loser points". Rows 11 and 12 are the 3/4 and 5/6 playoffs
    ''' started from Label29 and Label30.
    ''' </summary>
    Public Tab8DRresults(12, 3) As String ' Tableau pour classement final
    ''' <summary>
    ''' Same 11-by-4 shape as Tab8DRAvanceText; it is used only when the printed report is built,
    ''' passed with Tab8DRresults to AfficheResults.
    ''' </summary>
    Protected Tab8DRreport(,) As Integer = {{4, 5, 12, 48}, {6, 7, 13, 49}, {8, 9, 14, 50}, {10, 11, 15, 51}, {12, 13, 16, 52}, {14, 15, 17, 53}, {19, 21, 23, 55}, {20, 22, 24, 56}, {23, 81, 83, 85}, {24, 82, 84, 86}, {16, 17, 18, 54}}

    ' Procédure AfficheMatchesEnregistrés:
    '---------------------------------
    ' affiche les matches enregistrés.
    Private Sub AfficheMatchesEnregistrés()
        ' gTab(266) to gTab(307) hold the texts of TextBox1 to TextBox42 in order, at offset 265,
        ' so a change of layout must keep the same offset here and in SauveMatches.
        TextBox1.Text = gTab(266)
        TextBox2.Text = gTab(267)
        TextBox3.Text = gTab(268)
        TextBox4.Text = gTab(269)
        TextBox5.Text = gTab(270)
        TextBox6.Text = gTab(271)
        TextBox7.Text = gTab(272)
        TextBox8.Text = gTab(273)
        TextBox9.Text = gTab(274)
        TextBox10.Text = gTab(275)
        TextBox11.Text = gTab(276)
        TextBox12.Text = gTab(277)
        TextBox13.Text = gTab(278)
        TextBox14.Text = gTab(279)
        TextBox15.Text = gTab(280)
        TextBox16.Text = gTab(281)
        TextBox17.Text = gTab(282)
        TextBox18.Text = gTab(283)
        TextBox19.Text = gTab(284)
        TextBox20.Text = gTab(285)
        TextBox21.Text = gTab(286)
        TextBox22.Text = gTab(287)
        TextBox23.Text = gTab(288)
        TextBox24.Text = gTab(289)
        TextBox25.Text = gTab(290)
        TextBox26.Text = gTab(291)
        TextBox27.Text = gTab(292)
        TextBox28.Text = gTab(293)
        TextBox29.Text = gTab(294)
        TextBox30.Text = gTab(295)
        TextBox31.Text = gTab(296)
        TextBox32.Text = gTab(297)
        TextBox33.Text = gTab(298)
        TextBox34.Text = gTab(299)
        TextBox35.Text = gTab(300)
        TextBox36.Text = gTab(301)
        TextBox37.Text = gTab(302)
        TextBox38.Text = gTab(303)
        TextBox39.Text = gTab(304)
        TextBox40.Text = gTab(305)
        TextBox41.Text = gTab(306)
        TextBox42.Text = gTab(307)

        ' Only TextBox1 to TextBox15 keep a Tag, stored at gTab(366) to gTab(380) with offset 365;
        ' SauveMatches writes the same slots back.
        TextBox1.Tag = gTab(366)
        TextBox2.Tag = gTab(367)
        TextBox3.Tag = gTab(368)
        TextBox4.Tag = gTab(369)
        TextBox5.Tag = gTab(370)
        TextBox6.Tag = gTab(371)
        TextBox7.Tag = gTab(372)
        TextBox8.Tag = gTab(373)
        TextBox9.Tag = gTab(374)
        TextBox10.Tag = gTab(375)
        TextBox11.Tag = gTab(376)
        TextBox12.Tag = gTab(377)
        TextBox13.Tag = gTab(378)
        TextBox14.Tag = gTab(379)
        TextBox15.Tag = gTab(380)
    End Sub

    ' Fonction sauveMatches:
    '----------------------
    ' sauvegarde les matches enregistrés du tournoi
    ' en cours le tableau 'gTab'. Déclaré dans 'Moduletestparam'.
    Private Sub SauveMatches()
        ' Mirror of AfficheMatchesEnregistrés: each box text goes back to the slot it was read
        ' from. This changes memory only; callers follow with SavegTabDnsFich to reach the file.
        gTab(266) = TextBox1.Text
        gTab(267) = TextBox2.Text
        gTab(268) = TextBox3.Text
        gTab(269) = TextBox4.Text
        gTab(270) = TextBox5.Text
        gTab(271) = TextBox6.Text
        gTab(272) = TextBox7.Text
        gTab(273) = TextBox8.Text
        gTab(274) = TextBox9.Text
        gTab(275) = TextBox10.Text
        gTab(276) = TextBox11.Text
        gTab(277) = TextBox12.Text
        gTab(278) = TextBox13.Text
        gTab(279) = TextBox14.Text
        gTab(280) = TextBox15.Text
        gTab(281) = TextBox16.Text
        gTab(282) = TextBox17.Text
        gTab(283) = TextBox18.Text
        gTab(284) = TextBox19.Text
        gTab(285) = TextBox20.Text
        gTab(286) = TextBox21.Text
        gTab(287) = TextBox22.Text
        gTab(288) = TextBox23.Text
        gTab(289) = TextBox24.Text
        gTab(290) = TextBox25.Text
        gTab(291) = TextBox26.Text
        gTab(292) = TextBox27.Text
        gTab(293) = TextBox28.Text
        gTab(294) = TextBox29.Text
        gTab(295) = TextBox30.Text
        gTab(296) = TextBox31.Text
        gTab(297) = TextBox32.Text
        gTab(298) = TextBox33.Text
        gTab(299) = TextBox34.Text
        gTab(300) = TextBox35.Text
        gTab(301) = TextBox36.Text
        gTab(302) = TextBox37.Text
        gTab(303) = TextBox38.Text
        gTab(304) = TextBox39.Text
        gTab(305) = TextBox40.Text
        ' TextBox41 and TextBox42 are not read back. Their slots take the score strings of bouts 9
        ' and 10 (column 3 of rows 8 and 9), so on the next load those two boxes show those
        ' scores.
        gTab(306) = Tab8DRresults(8, 3)
        gTab(307) = Tab8DRresults(9, 3) 'Aout 08

        gTab(366) = CStr(TextBox1.Tag)
        gTab(367) = CStr(TextBox2.Tag)
        gTab(368) = CStr(TextBox3.Tag)
        gTab(369) = CStr(TextBox4.Tag)
        gTab(370) = CStr(TextBox5.Tag)
        gTab(371) = CStr(TextBox6.Tag)
        gTab(372) = CStr(TextBox7.Tag)
        gTab(373) = CStr(TextBox8.Tag)
        gTab(374) = CStr(TextBox9.Tag)
        gTab(375) = CStr(TextBox10.Tag)
        gTab(376) = CStr(TextBox11.Tag)
        gTab(377) = CStr(TextBox12.Tag)
        gTab(378) = CStr(TextBox13.Tag)
        gTab(379) = CStr(TextBox14.Tag)
        gTab(380) = CStr(TextBox15.Tag)
    End Sub

    ' Fonction RangeDonDansTab8DRresults():
    '----------------------------
    ' range les infos du match ayant été saisies pour enregistrement
    ' ultérieur, appelée à la fin de chaque match.
    Private Sub RangeDonDansTab8DRresults(ByVal NoMatch As Integer)
        ' NoMatch is the 1-based bout number, so row NoMatch-1 is filled, and a value outside 1 to
        ' 13 raises an index error. Names, winner and points come from shared variables set by the
        ' match routine that has just run.
        Tab8DRresults(NoMatch - 1, 0) = NomduRouge
        Tab8DRresults(NoMatch - 1, 1) = NomDuBlanc
        Tab8DRresults(NoMatch - 1, 2) = NomDuVainqueur
        Tab8DRresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        ' Order matters: the results go into gTab first, then the box texts through SauveMatches,
        ' and only then is gTab written to file, so the file holds both in the same state.
        SauveResultsDsgTab(Tab8DRresults)
        SauveMatches()
        SavegTabDnsFich()
        ' Remote mode follows the freshly written data with BoutNetW on the shared FrmTempPublic2
        ' form.
        If ModInit.RemoteActif = True Then
            ModInit.FrmTempPublic2.BoutNetW() 'Oct.05
        End If
    End Sub

    ''' <summary>
    ''' Runs when PictPrintIcon is clicked.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        ' Trial mode refuses to print and shows the localized message at TabLangCur(210).
        If ModeEssai = True Then
            MsgBox(TabLangCur(210))
        Else
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim FrmReport As Form2
            Dim Rpt As New Report8DR()
            FrmReport = New Form2()
            ' The report is cleared before any field is set. TextBox31 to TextBox36 then fill
            ' report items 35 to 40 in that order: the final winner and loser, then the
            ' third-place pair and the fifth-place pair.
            EffaceDonnéesDsReport(Rpt)
            MetChDansItem(TextBox31.Text, 35, Rpt)
            MetChDansItem(TextBox32.Text, 36, Rpt)
            MetChDansItem(TextBox33.Text, 37, Rpt)
            MetChDansItem(TextBox34.Text, 38, Rpt)
            MetChDansItem(TextBox35.Text, 39, Rpt)
            MetChDansItem(TextBox36.Text, 40, Rpt)
            ' Captions already shown on the form are passed in, so the report carries the same
            ' translated headings.
            TextesTradReport8DR(Rpt, Labelc1.Text, Labelc2.Text, Labelc3g.Text, Labelc3d.Text, Labelc5g.Text, Labelc5d.Text)
            AfficheResults(Tab8DRresults, Tab8DRreport, Rpt, False)
            ' ShowDialog blocks until the viewer closes, so the cursor reset and both Dispose
            ' calls run only once the user is done with the report.
            FrmReport.CrystalReportViewer1.ReportSource = Rpt
            FrmReport.ShowDialog()
            System.Windows.Forms.Cursor.Current = Cursors.Default
            Rpt.Dispose()
            FrmReport.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Also called directly by ButRéseau_Click and by Alt+F, to refill the sheet from gTab after it
    ''' has changed.
    ''' </summary>
    Private Sub Form8DR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden while it is refilled and while empty draw slots are handled. When
        ' ButRéseau or Alt+F reload it, it is shown again at the end; on the first load ShowDialog
        ' shows it (Mono never returns from a Show here once AjusteAffichageTabs has maximized it).
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()

        'Nov.07 Suite
        AjusteAffichageTabs(Me)


        ' The network button is only ever revealed here, never hidden, so once shown it stays
        ' visible across reloads.
        If ModInit.OuvertEnRéseau = True Then
            ButRéseau.Visible = True
        End If


        ' TabCtrls(n) is made to refer to TextBoxn for n from 1 to 42, the same numbers used in
        ' Tab8DRAvanceText.
        TabCtrls(1) = TextBox1
        TabCtrls(2) = TextBox2
        TabCtrls(3) = TextBox3
        TabCtrls(4) = TextBox4

        TabCtrls(5) = TextBox5
        TabCtrls(6) = TextBox6
        TabCtrls(7) = TextBox7
        TabCtrls(8) = TextBox8

        TabCtrls(9) = TextBox9
        TabCtrls(10) = TextBox10
        TabCtrls(11) = TextBox11
        TabCtrls(12) = TextBox12

        TabCtrls(13) = TextBox13
        TabCtrls(14) = TextBox14
        TabCtrls(15) = TextBox15
        TabCtrls(16) = TextBox16

        TabCtrls(17) = TextBox17
        TabCtrls(18) = TextBox18
        TabCtrls(19) = TextBox19
        TabCtrls(20) = TextBox20

        TabCtrls(21) = TextBox21
        TabCtrls(22) = TextBox22
        TabCtrls(23) = TextBox23
        TabCtrls(24) = TextBox24

        TabCtrls(25) = TextBox25
        TabCtrls(26) = TextBox26
        TabCtrls(27) = TextBox27
        TabCtrls(28) = TextBox28

        TabCtrls(29) = TextBox29
        TabCtrls(30) = TextBox30
        TabCtrls(31) = TextBox31
        TabCtrls(32) = TextBox32

        TabCtrls(33) = TextBox33
        TabCtrls(34) = TextBox34
        TabCtrls(35) = TextBox35
        TabCtrls(36) = TextBox36

        'Nov 07 Suite
        TabCtrls(37) = TextBox37
        TabCtrls(38) = TextBox38
        TabCtrls(39) = TextBox39
        TabCtrls(40) = TextBox40
        TabCtrls(41) = TextBox41
        TabCtrls(42) = TextBox42

        ' AfficheFinale is cleared so text from an earlier semifinal, playoff or final does not
        ' carry into a fresh load; the bout handlers set it again as needed.
        AfficheFinale = ""
        Me.Text = Moduletestparam.NomCat & " - " & Moduletestparam.Title
        LabClassement.Text = TabLangCur(52) 'Modif le 01/06/2010
        Lab3eD.Text = TabLangCur(51)
        Lab3eG.Text = TabLangCur(51)

        LabVainqueur.Text = TabLangCur(56) 'Langues Avril10

        LabRepechage.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

        ' Str puts a leading space before a positive number, so 8 becomes " 8" in front of the
        ' localized text.
        LabRepechage.Text = Str(Moduletestparam.nConcurrents) + TabLangCur(22) + " - " + TabLangCur(33)

        ' Boxes are cleared, refilled from gTab, and then Tab8DRresults is reloaded. The
        ' first-round names that follow override what AfficheMatchesEnregistrés put in TextBox1 to
        ' TextBox8.
        EffaceCTRLTEXTES(Me)
        AfficheMatchesEnregistrés()

        ChargegTabresults(Tab8DRresults)

        ' gTab(74) to gTab(81) supply the eight first-round names.
        TextBox1.Text = gTab(74)
        TextBox2.Text = gTab(75)
        TextBox3.Text = gTab(76)
        TextBox4.Text = gTab(77)
        TextBox5.Text = gTab(78)
        TextBox6.Text = gTab(79)
        TextBox7.Text = gTab(80)
        TextBox8.Text = gTab(81)

        'Pour répandre les vainqueurs de 8 Rondes initiaux:

        If Trim(TextBox1.Text) = "" Then
            ' An empty slot gets the dash placeholder before its bout is launched, so the match
            ' routine sees a filled name there. If both TextBox1 and TextBox2 are empty, bout 1 is
            ' launched twice.
            TextBox1.Text = "- - - - - - - - - - - - - - - - -"
            Label1_Click(sender, e)
        End If
        If Trim(TextBox2.Text) = "" Then
            TextBox2.Text = "- - - - - - - - - - - - - - - - -"
            Label1_Click(sender, e)
        End If

        If Trim(TextBox3.Text) = "" Then
            TextBox3.Text = "- - - - - - - - - - - - - - - - -"
            Label2_Click(sender, e)
        End If
        If Trim(TextBox4.Text) = "" Then
            TextBox4.Text = "- - - - - - - - - - - - - - - - -"
            Label2_Click(sender, e)
        End If

        If Trim(TextBox5.Text) = "" Then
            TextBox5.Text = "- - - - - - - - - - - - - - - - -"
            Label3_Click(sender, e)
        End If
        If Trim(TextBox6.Text) = "" Then
            TextBox6.Text = "- - - - - - - - - - - - - - - - -"
            Label3_Click(sender, e)
        End If

        If Trim(TextBox7.Text) = "" Then
            TextBox7.Text = "- - - - - - - - - - - - - - - - -"
            Label4_Click(sender, e)
        End If
        If Trim(TextBox8.Text) = "" Then
            TextBox8.Text = "- - - - - - - - - - - - - - - - -"
            Label4_Click(sender, e)
        End If
        'fin du code pour répandre les vainqueurs de 8 Rondes initiaux

        'GoldRed et GoldWhite:
        Tab8DRresults(0, 0) = TextBox1.Text
        Tab8DRresults(0, 1) = TextBox2.Text

        'GoldRed et GoldWhite:
        Tab8DRresults(1, 0) = TextBox3.Text
        Tab8DRresults(1, 1) = TextBox4.Text

        'GoldRed et GoldWhite:
        Tab8DRresults(2, 0) = TextBox5.Text
        Tab8DRresults(2, 1) = TextBox6.Text

        'GoldRed et GoldWhite:
        Tab8DRresults(3, 0) = TextBox7.Text
        Tab8DRresults(3, 1) = TextBox8.Text

        ' Rows 0 to 3 take their red and white names from the boxes after any placeholder bouts
        ' above have run, so they end up with the names now on screen, dashes included.
        Dim Rouge, Blanc, Vainq, Autre As String

        ' Replays a stored 3/4 playoff (bout 12, row 11). For example, red A, white B and winner B
        ' give Autre = A, TextBox33 = B, TextBox34 = A and the label "4-". A "Hikiwake" winner
        ' leaves the boxes as they are and sets "3-", and Autre stays unset when the winner
        ' matches neither name.
        If Trim(Tab8DRresults(11, 0)) <> "" Then
            ' Détermine le vainqueur et le perdant du match pour la 3e Place.
            ' Si rien n'a le 12 Jan 09 été entré en Match il traine la derniere entrée !
            Rouge = Tab8DRresults(11, 0)
            Blanc = Tab8DRresults(11, 1)
            Vainq = Tab8DRresults(11, 2)
            Select Case Vainq
                Case Rouge
                    Autre = Blanc
                Case Blanc
                    Autre = Rouge
            End Select
            If Vainq = "Hikiwake" Then
                Labelc3d.Text = "3-"
            Else
                TextBox33.Text = Vainq
                TextBox34.Text = Autre
                Labelc3d.Text = "4-"
            End If
        End If

        ' Same replay for the 5/6 playoff (bout 13, row 12): TextBox35 and TextBox36 with "6-", or
        ' only "5-" for Hikiwake.
        If Trim(Tab8DRresults(12, 0)) <> "" Then
            ' Détermine le vainqueur et le perdant du match pour la 5e Place.
            ' Si rien n'a le 12 Jan 09 été entré en Match il traine la derniere entrée !
            Rouge = Tab8DRresults(12, 0)
            Blanc = Tab8DRresults(12, 1)
            Vainq = Tab8DRresults(12, 2)
            Select Case Vainq
                Case Rouge
                    Autre = Blanc
                Case Blanc
                    Autre = Rouge
            End Select
            If Vainq = "Hikiwake" Then
                Labelc5d.Text = "5-"
            Else
                TextBox35.Text = Vainq
                TextBox36.Text = Autre
                Labelc5d.Text = "6-"
            End If
        End If

        ' On a reload the form is shown again; switching WindowState to Normal before Maximized
        ' makes the maximize take effect afresh.
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        TextBox1.Focus()
        TextBox1.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' The double-click handlers copy a name forward by hand along the first three columns of
    ''' Tab8DRAvanceText: 1 or 2 to 9, 3 or 4 to 10, 5 or 6 to 11, 7 or 8 to 12, 9 or 10 to 13, 11
    ''' or 12 to 14, and 13 or 14 to 15. They change only the screen, and gTab learns of them when
    ''' SauveMatches next runs.
    ''' </summary>
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick
        TextBox9.Text = _
        TextBox1.Text
    End Sub

    Private Sub TextBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.DoubleClick
        TextBox9.Text = _
        TextBox2.Text
    End Sub

    Private Sub TextBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.DoubleClick
        TextBox10.Text = _
        TextBox3.Text
    End Sub

    Private Sub TextBox4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.DoubleClick
        TextBox10.Text = _
        TextBox4.Text
    End Sub

    Private Sub TextBox5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.DoubleClick
        TextBox11.Text = _
        TextBox5.Text
    End Sub

    Private Sub TextBox6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.DoubleClick
        TextBox11.Text = _
        TextBox6.Text
    End Sub

    Private Sub TextBox7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.DoubleClick
        TextBox12.Text = _
        TextBox7.Text
    End Sub

    Private Sub TextBox8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.DoubleClick
        TextBox12.Text = _
        TextBox8.Text
    End Sub

    Private Sub TextBox9_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.DoubleClick
        TextBox13.Text = _
        TextBox9.Text
    End Sub

    Private Sub TextBox10_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.DoubleClick
        TextBox13.Text = _
        TextBox10.Text
    End Sub

    Private Sub TextBox11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.DoubleClick
        TextBox14.Text = _
        TextBox11.Text
    End Sub

    Private Sub TextBox12_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.DoubleClick
        TextBox14.Text = _
        TextBox12.Text
    End Sub
    Private Sub TextBox13_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.DoubleClick
        TextBox15.Text = _
       TextBox13.Text
    End Sub

    Private Sub TextBox14_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.DoubleClick
        TextBox15.Text = _
       TextBox14.Text
    End Sub


    ''' <summary>
    ''' First-round bouts 1 to 4 pass True and a distinct value from 16 to 19 as the sixth argument;
    ''' the same bout number picks the results row saved afterwards.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        LanceMatchNo(1, Me, Me, Tab8DRAvanceText, True, 16, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(1)
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        LanceMatchNo(2, Me, Me, Tab8DRAvanceText, True, 17, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(2)
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        LanceMatchNo(3, Me, Me, Tab8DRAvanceText, True, 18, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(3)
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        LanceMatchNo(4, Me, Me, Tab8DRAvanceText, True, 19, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(4)
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        'Traitement pour match Demi-Finale A (12 Jan 09)
        AfficheFinale = TabLangCur(194)
        ' Semifinals set AfficheFinale from TabLangCur(194) and pass 0 as the sixth argument, with
        ' 38 here and 37 for bout 6 as the seventh.
        LanceMatchNo(5, Me, Me, Tab8DRAvanceText, True, 0, 38, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(5)
        'Fin traitement 12 Jan 09
    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        'Traitement pour match Demi-Finale B (12 Jan 09)
        AfficheFinale = TabLangCur(194)
        LanceMatchNo(6, Me, Me, Tab8DRAvanceText, True, 0, 37, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(6)
        'Fin traitement 12 Jan 09
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Bouts 7 and 8 pass False and zero for every extra argument.
        LanceMatchNo(7, Me, Me, Tab8DRAvanceText, False, 0, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(7)
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        LanceMatchNo(8, Me, Me, Tab8DRAvanceText, False, 0, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(8)
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        'Traitement pour match 3E POSITION
        AfficheFinale = TabLangCur(196)
        LanceMatchNo(9, Me, Me, Tab8DRAvanceText, False, 0, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement

        RangeDonDansTab8DRresults(9)

        ' RangeDonDansTab8DRresults has already written the file. These placing boxes reach gTab
        ' only through the SauveMatches call below, and the file only at the next save, for
        ' example on close. The winner goes to TextBox33 and the loser to TextBox35.
        TextBox33.Text = NomDuVainqueur  ' 3E A
        TextBox35.Text = NomDuPerdant
        SauveMatches()  'Pas encore certain !
    End Sub

    Private Sub Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.Click
        'Traitement pour match 3E POSITION
        AfficheFinale = TabLangCur(196)
        LanceMatchNo(10, Me, Me, Tab8DRAvanceText, False, 0, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(10)
        ' Same as bout 9, but the winner fills TextBox34 and the loser TextBox36.
        TextBox34.Text = NomDuVainqueur  ' 3E B
        TextBox36.Text = NomDuPerdant
        SauveMatches()  'Pas encore certain !
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        'Traitement pour match FINALE
        AfficheFinale = TabLangCur(193)
        LanceMatchNo(11, Me, Me, Tab8DRAvanceText, False, 0, 0, 0, 0, 0)
        ' Enregistre les infos pour ultérieur enregistrement
        RangeDonDansTab8DRresults(11)
        ' The final's winner and loser fill TextBox31 and TextBox32, the first two fields printed
        ' in the report.
        TextBox31.Text = NomDuVainqueur
        TextBox32.Text = NomDuPerdant
        SauveMatches()  'Pas encore certain !
    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click
        'Traitement pour match 1 à 8 pour 3E-4E et 5E-6E de Qualification:
        'Qui leur donne de nouvelles places selon les résultats.
        AfficheFinale = "3 / 4"
        ' Bout 12 runs through LanceMatchSimple rather than LanceMatchNo, so the names and
        ' NumMatch go into the shared variables first.
        NomduRouge = TextBox39.Text
        NomDuBlanc = TextBox40.Text
        NumMatch = "12"
        LanceMatchSimple()
        ' A cancelled bout clears the shared flag for the next one and records nothing.
        If MatchAnnulé = True Then
            MatchAnnulé = False
        Else
            If NomDuVainqueur = "Hikiwake" Then
                Labelc3d.Text = "3-"
            Else
                TextBox33.Text = NomDuVainqueur
                TextBox34.Text = NomDuPerdant
                Labelc3d.Text = "4-"
            End If
            ' Here the placing boxes are updated and saved into gTab before
            ' RangeDonDansTab8DRresults writes the file, so the file holds them too; Load replays
            ' the same rule from row 11.
            SauveMatches()  'Pas encore certain !
            RangeDonDansTab8DRresults(12)
        End If
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        'Traitement pour match 1 à 8 pour 3E-4E et 5E-6E de Qualification:
        'Qui leur donne de nouvelles places selon les résultats.
        AfficheFinale = "5 / 6"
        ' Each name comes from renvoieIntru applied to three boxes: TextBox39, TextBox20 and
        ' TextBox37 for red, and TextBox40, TextBox21 and TextBox38 for white.
        NomduRouge = renvoieIntru(TextBox39.Text, TextBox20.Text, TextBox37.Text)
        NomDuBlanc = renvoieIntru(TextBox40.Text, TextBox21.Text, TextBox38.Text)
        NumMatch = "13"
        LanceMatchSimple()
        If MatchAnnulé = True Then
            MatchAnnulé = False
        Else
            If NomDuVainqueur = "Hikiwake" Then
                Labelc5d.Text = "5-"
            Else
                TextBox35.Text = NomDuVainqueur
                TextBox36.Text = NomDuPerdant
                Labelc5d.Text = "6-"
            End If
            SauveMatches()  'Pas encore certain !
            RangeDonDansTab8DRresults(13)
        End If
    End Sub

    ''' <summary>
    ''' Closing saves the box texts into gTab and writes the file, which also keeps placing boxes
    ''' changed after the last bout's own save.
    ''' </summary>
    Private Sub Form8DR_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        SauveMatches()
        SavegTabDnsFich()
    End Sub
    Private Sub LabRGC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabRGC.MouseDown
        Dim i, j, U, V As Integer

        ' gTab(5) selects the print routine: "1" uses ImprR and "3" or "4" uses ImprRjujitsu; any
        ' other value does nothing.
        If gTab(5) = "1" Then
            U = UBound(Tab8DRresults, 1)
            V = UBound(Tab8DRresults, 2)
            ' TabTemp gets a full copy of the results with the same bounds before printing, so
            ' RestorePanel receives them as they were. The copy is made even when the pressed
            ' button is not the left one.
            ReDim TabTemp(U, V)

            For i = 0 To U
                For j = 0 To V
                    TabTemp(i, j) = Tab8DRresults(i, j)
                Next
            Next
            ' MouseButtons, read through sender, is the current button state, so only a left press
            ' prints and restores.
            If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
                ImprR(Me, Tab8DRAvanceText, Me, Tab8DRAvanceText)

                RestorePanel(Me, Tab8DRAvanceText, TabTemp, Tab8DRresults, Me, Tab8DRAvanceText)
            End If
        End If

        If gTab(5) = "3" Or gTab(5) = "4" Then
            U = UBound(Tab8DRresults, 1)
            V = UBound(Tab8DRresults, 2)
            ReDim TabTemp(U, V)

            For i = 0 To U
                For j = 0 To V
                    TabTemp(i, j) = Tab8DRresults(i, j)
                Next
            Next
            If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
                ImprRjujitsu(Me, Tab8DRAvanceText, Me, Tab8DRAvanceText)

                RestorePanel(Me, Tab8DRAvanceText, TabTemp, Tab8DRresults, Me, Tab8DRAvanceText)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless the sheet was opened in network mode. Otherwise it calls BoutNetW, then
    ''' reruns Form8DR_Load so every box is refilled from gTab.
    ''' </summary>
    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        If ModInit.OuvertEnRéseau = False Then
            Exit Sub
        End If
        FrmTempPublic2.BoutNetW() 'Oct.05
        Form8DR_Load(sender, e)
    End Sub

    Private Sub Form8DR_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        '----------------------------------------------------------------------------
        Select Case e.KeyCode
            ' 27 is the Escape key code.
            Case 27 'ESC
                Close()
        End Select

        Select Case e.KeyCode
            Case Keys.F9 'Loupe pour grand résolution
                ' F9 toggles the magnifier: a new one is shown modally and disposed once closed,
                ' while an existing live one is closed and disposed.
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe()
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select

        ' ModifierKeys must equal Alt alone, so Alt combined with Ctrl or Shift matches nothing
        ' here.
        Select Case ModifierKeys
            Case Keys.Alt
                Select Case e.KeyCode
                    Case Keys.F ' Touche "Mise à jour  à partir gPthFichCat"
                        ' After FusionAvecgPthFichCat merges data, the Load handler is rerun so
                        ' the boxes show the merged gTab.
                        FusionAvecgPthFichCat()
                        Form8DR_Load(sender, e)
                    Case Keys.E
                        CopieVers()
                End Select
        End Select
        '----------------------------------------------------------------------------

    End Sub


End Class
