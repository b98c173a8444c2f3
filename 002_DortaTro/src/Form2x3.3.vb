' Runs the scoring sheet for two groups of three competitors, whose six pool matches are followed
' by up to three final matches. Load rebuilds the shared TabCtrls index from the text boxes,
' clears the sheet, restores saved matches and writes the six competitor names from gTab into
' their rows. Clicking a pool or final label opens the scoreboard dialog chosen by gTab(5), which
' trades names and points with this form through shared globals. The result is then stored by
' RangeDonDansPoule2x3DRresults, and for finals it is also copied into later seats and the podium
' before SauveMatches runs. Closing the form saves both the matches and gTab.
Option Strict Off
Option Explicit On
Partial Public Class Form2x3
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Text kept by the last click on a non-empty box in TextBox79_Click, and written into the next
    ''' empty box that is clicked.
    ''' </summary>
    Public chTemp As String
    ''' <summary>
    ''' Set to the loser of match 7 when that match decides first and second place.
    ''' </summary>
    Private NomDu3Finale1 As String
    ''' <summary>
    ''' Handed to LanceMatchPoule by every pool-match click handler.
    ''' </summary>
    Protected Poule3ABAvanceText(,) As Integer
    ''' <summary>
    ''' Filled by ChargegTabresults while the form loads.
    ''' </summary>
    Protected Tab2x3DRresults(,) As String

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to these controls.
    ''' </summary>
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LabFinale2 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents LabFinale3 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents Labelc3d As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    Private Sub Label134b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label134b.Click
        Dim TextBoxA(2) As Windows.Forms.Control
        Dim Tab() As Integer
        Dim Possition1Ex As Integer
        Dim Possition2Ex As Integer
        Dim Possition3Ex As Integer

        ' gère avec classement par matches gagnés et ratios des matches gagnés
        If b_Equipe = True Then
            ' Each competitor's two totals are sums of two boxes; Val turns blank or non-numeric
            ' text into 0.
            TextBox167.Text = Val(TextBox107.Text) + Val(TextBox108.Text)
            TextBox173.Text = Val(TextBox137.Text) + Val(TextBox138.Text)
            TextBox168.Text = Val(TextBox112.Text) + Val(TextBox113.Text)
            TextBox174.Text = Val(TextBox142.Text) + Val(TextBox143.Text)
            TextBox169.Text = Val(TextBox117.Text) + Val(TextBox118.Text)
            TextBox175.Text = Val(TextBox147.Text) + Val(TextBox148.Text)

            ReDim Tab(2)
            ' Each key packs wins, ratio and row index into one number, and the ratio only breaks
            ' ties between equal wins if it stays under 1,000,000. For row 1 with 3 wins and ratio
            ' 12: (3*1000000+12)*10+1 = 30000121, whose last digit is the row index.
            Tab(0) = ((Val(TextBox167.Text) * 1000000 + Val(TextBox173.Text)) * 10)
            Tab(1) = ((Val(TextBox168.Text) * 1000000 + Val(TextBox174.Text)) * 10) + 1
            Tab(2) = ((Val(TextBox169.Text) * 1000000 + Val(TextBox175.Text)) * 10) + 2
            ' Sorting and then reversing puts the keys in descending order. When wins and ratio
            ' are equal, the higher row index ranks first because its last digit is larger.
            Array.Sort(Tab)
            Array.Reverse(Tab)
            Dim TextBoxC(2) As Windows.Forms.Control

            Dim TabPosEx(2) As String

            TabPosEx(0) = Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(Tab(0)))
            TabPosEx(1) = Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(Tab(1)))
            TabPosEx(2) = Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(Tab(2)))

            ' Padding on the left keeps the last character, which is the row index; Option Strict
            ' Off converts that one-character string to an Integer.
            Possition1Ex = Mid(TabPosEx(0), Len(TabPosEx(0)))
            Possition2Ex = Mid(TabPosEx(1), Len(TabPosEx(1)))
            Possition3Ex = Mid(TabPosEx(2), Len(TabPosEx(2)))

            TextBoxA(0) = TextBox100
            TextBoxA(1) = TextBox102
            TextBoxA(2) = TextBox103

            TextBoxC(0) = TextBox179
            TextBoxC(1) = TextBox180
            TextBoxC(2) = TextBox181

            ' Ranks 1 to 3 go into TextBox179..181 by row index, so each rank lands beside the
            ' competitor it belongs to.
            TextBoxC(Possition1Ex).Text = "1"
            TextBoxC(Possition2Ex).Text = "2"
            TextBoxC(Possition3Ex).Text = "3"
        Else
            ' Outside team mode the ranking is done entirely by CalcSP.
            CalcSP()
            CalcSP()
        End If
    End Sub

    Private Sub Form2x3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while controls are laid out and filled, and is shown again at the
        ' end.
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()
        AjusteAffichageTabs(Me)
        Poule = True

        LabVainqueur.Visible = False
        Label29.Visible = False ' score rouge / noir

        If OuvertEnRéseau = True Then ButRéseau.Visible = True
        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
        ' Each index equals the box number, so TextBoxn is reachable as TabCtrls(n); numbers not
        ' listed stay Nothing after the ReDim.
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


        TabCtrls(17) = TextBox17
        TabCtrls(18) = TextBox18


        TabCtrls(34) = TextBox34
        TabCtrls(35) = TextBox35
        TabCtrls(36) = TextBox36

        TabCtrls(37) = TextBox37
        TabCtrls(38) = TextBox38
        TabCtrls(39) = TextBox39
        TabCtrls(40) = TextBox40
        TabCtrls(41) = TextBox41
        TabCtrls(42) = TextBox42
        TabCtrls(43) = TextBox43

        TabCtrls(44) = TextBox44
        TabCtrls(45) = TextBox45
        TabCtrls(46) = TextBox46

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

        TabCtrls(100) = TextBox100
        TabCtrls(102) = TextBox102
        TabCtrls(103) = TextBox103

        TabCtrls(107) = TextBox107
        TabCtrls(108) = TextBox108

        TabCtrls(112) = TextBox112
        TabCtrls(113) = TextBox113

        TabCtrls(117) = TextBox117
        TabCtrls(118) = TextBox118

        TabCtrls(137) = TextBox137
        TabCtrls(138) = TextBox138

        TabCtrls(142) = TextBox142
        TabCtrls(143) = TextBox143

        TabCtrls(147) = TextBox147
        TabCtrls(148) = TextBox148

        TabCtrls(167) = TextBox167
        TabCtrls(168) = TextBox168
        TabCtrls(169) = TextBox169

        TabCtrls(173) = TextBox173
        TabCtrls(174) = TextBox174
        TabCtrls(175) = TextBox175

        TabCtrls(179) = TextBox179
        TabCtrls(180) = TextBox180
        TabCtrls(181) = TextBox181

        ' The captions come from the current language table, while the transfer hint is fixed
        ' text.
        Text = NomCat & " - " & Title
        LabClassement.Text = TabLangCur(52)
        LabNomH.Text = TabLangCur(104)
        LabNomB.Text = TabLangCur(104)
        LabVainqueur.Text = TabLangCur(56)
        LabOrderMatches.Text = TabLangCur(93)
        LabCalc.Text = TabLangCur(138)
        LabTransfert.Text = "Clic sur place dans poule puis clic sur position dans tableau final"

        ' The order matters: the texts are cleared, saved matches are shown, the results array is
        ' loaded, and the names from gTab are written last so they override any saved text in
        ' those six boxes.
        EffaceCTRLTEXTES(Me)
        AfficheMatchesEnregistrés()
        ChargegTabresults(Tab2x3DRresults)

        ' gTab(74..76) hold the first group's names and gTab(77..79) the second group's.
        TextBox1.Text = gTab(74)
        TextBox2.Text = gTab(75)
        TextBox3.Text = gTab(76)
        TextBox100.Text = gTab(77)
        TextBox102.Text = gTab(78)
        TextBox103.Text = gTab(79)

        If boolJudoRegleINT = True Then
            PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Me)
        End If
        ' Switching to Normal and then to Maximized makes the form come back maximized after it
        ' was hidden.
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        TextBox1.Focus()
        TextBox1.SelectionLength = 0
    End Sub
    ''' <summary>
    ''' There are four finalists exactly when TextBox10, the first seat of match 8, holds non-blank
    ''' text; LabFinale_Click uses this to place losers on the podium.
    ''' </summary>
    Private Function FinaleAvec4() As Boolean
        If Len(Trim(TextBox10.Text)) = 0 Then
            FinaleAvec4 = False
        Else
            FinaleAvec4 = True
        End If
    End Function

    ''' <summary>
    ''' Seats used: match 7 is TextBox34 against TextBox35 and its winner goes to TextBox36; match 8
    ''' is TextBox10 against TextBox9 and its winner goes to TextBox6. Match 9 therefore pits the
    ''' winners of 7 and 8 (TextBox36 against TextBox6), and its winner goes to TextBox14.
    ''' </summary>
    Private Sub LabFinale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabFinale2.Click, LabFinale3.Click, LabFinale.Click
        Dim FinAB As Boolean = True
        Dim T As Windows.Forms.Control
        Dim N As Windows.Forms.Control
        Dim V As Windows.Forms.Control
        Dim p As Windows.Forms.Control
        Dim cNumMatch As String
        Dim form As Form
        Dim bRes As Boolean

        Dim Fight1024 As FormMatchJUDO1024CLAV
        Dim Fight1024Fr As FormMatchFighting1024
        Dim Fight1024EN As FormMatchFightingBIS


        Dim NewA1024 As FormMatchNewaza1024

        Select Case sender.name
            Case "LabFinale"
                LabVainqueur.Visible = False
                Label29.Visible = True ' score rouge / noir
                N = TextBox34 : T = TextBox35 : V = TextBox36 : p = TextBox4 : cNumMatch = "7" : NumMatch = "7" : NumMatch2 = "" : NumMatch3 = ""
            Case "LabFinale2"
                N = TextBox10 : T = TextBox9 : V = TextBox6 : p = TextBox5 : cNumMatch = "8" : NumMatch = "8" : NumMatch2 = "" : NumMatch3 = ""
            Case "LabFinale3"
                LabVainqueur.Visible = True
                Label29.Visible = False ' score rouge / noir
                N = TextBox36 : T = TextBox6 : V = TextBox14 : p = TextBox11 : cNumMatch = "9" : NumMatch = "9" : NumMatch2 = "" : NumMatch3 = ""
        End Select
        ' These globals preload the scoreboard dialog. The score box, which the end of this method
        ' fills as winner points, " / ", loser points, is passed to ScoreGauche and ScoreDroite to
        ' preload the points.
        NomduRouge = N.Text
        NomDuBlanc = T.Text
        NomDuVainqueur = V.Text
        ' The loser name is cleared so that an earlier match's loser cannot carry over; the boxes
        ' below receive whatever the dialog leaves in it.
        NomDuPerdant = ""
        PointsDuPerdant = ScoreDroite(p.Text)
        PointsDuVainqueur = ScoreGauche(p.Text)
        NumMatch = cNumMatch
        ' Values "1" and "2" both open FormMatchJUDO1024CLAV, since both branches of "1" build
        ' that same form. "3" opens the French fighting board only when ScoreboardFigth is "FR",
        ' and "4" opens the newaza board. Any other value opens nothing and leaves the preloaded
        ' globals as they are.
        Select Case gTab(5)
            Case "1"
                form = New Windows.Forms.Form
                If boolJudoNouvRegle = False Then
                    form = New FormMatchJUDO1024CLAV() ' Ancien judo  1024
                Else
                    form = New FormMatchJUDO1024CLAV() ' Nouveau judo  1024
                End If
                form.ShowDialog()
                form.Dispose()

            Case "2"
                Fight1024 = New FormMatchJUDO1024CLAV()
                Fight1024.ShowDialog()
                Fight1024.Dispose()

            Case "3"
                Select Case ScoreboardFigth
                    Case "FR"
                        Fight1024Fr = New FormMatchFighting1024()
                        Fight1024Fr.ShowDialog()
                        Fight1024Fr.Dispose()
                    Case Else
                        Fight1024EN = New FormMatchFightingBIS()
                        Fight1024EN.ShowDialog()
                        Fight1024EN.Dispose()
                End Select

            Case "4"
                NewA1024 = New FormMatchNewaza1024()
                NewA1024.ShowDialog()
                NewA1024.Dispose()

        End Select

        ' The result is stored under the match number before the boxes below are updated.
        RangeDonDansPoule2x3DRresults(CInt(cNumMatch))

        Select Case sender.name

            Case "LabFinale"

                V.Text = NomDuVainqueur
                p.Text = CStr(PointsDuVainqueur) & " / " & CStr(PointsDuPerdant)
                ' Without a fourth finalist, match 7 decides the podium: the winner goes to
                ' TextBox39, the loser to TextBox40, and the pools' second places are placed in
                ' third. With four finalists, only the loser is placed, in TextBox41.
                bRes = FinaleAvec4()
                If bRes = False Then
                    TextBox39.Text = NomDuVainqueur
                    TextBox40.Text = NomDuPerdant
                    ' placement auto des 2è en 3è dans podium
                    NomDu3Finale1 = NomDuPerdant
                    PlaceLes2eDesPoulesEn3eDansPodium()
                ElseIf bRes = FinAB Then
                    TextBox41.Text = NomDuPerdant
                End If

            Case "LabFinale2"
                V.Text = NomDuVainqueur
                p.Text = CStr(PointsDuVainqueur) & " / " & CStr(PointsDuPerdant)
                Dim res As Boolean = FinaleAvec4()
                ' With four finalists, the loser of match 8 goes to TextBox44 and the label is set
                ' to "4-"; without them, match 8 writes only its winner and score.
                If res = True Then
                    TextBox44.Text = NomDuPerdant : Labelc3d.Text = "4-"
                End If

            Case "LabFinale3"
                V.Text = NomDuVainqueur
                p.Text = CStr(PointsDuVainqueur) & " / " & CStr(PointsDuPerdant)
                'place auto du perdant en 3è
                TextBox39.Text = NomDuVainqueur
                TextBox40.Text = NomDuPerdant
                ' Match 9 resets the label to "3-", the only other value it takes besides the "4-"
                ' set by match 8.
                Labelc3d.Text = "3-"
        End Select

        ' The matches are saved after every final.
        SauveMatches()
    End Sub

    Private Sub Form2x3_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Pressing Escape also leads here through Me.Close, so matches and gTab are written on
        ' every close.
        SauveMatches()
        SavegTabDnsFich()
    End Sub

    Private Sub LabCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabCalc.Click
        CalcSP()

    End Sub
    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        ' After the network step, Load runs again, which clears the texts and rebuilds the sheet
        ' from saved data.
        If OuvertEnRéseau = False Then Exit Sub
        FrmTempPublic2.BoutNetW()
        Form2x3_Load(sender, e)
    End Sub

    Private Sub Form2x3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' F9 opens the magnifier as a modal dialog and disposes of it once the dialog is closed.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe()
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select

        ' Modifiers are compared by equality, so these shortcuts fire for Alt alone and not for
        ' Alt combined with Ctrl or Shift. Alt+F merges and then reloads the sheet; Alt+E copies.
        Select Case Control.ModifierKeys
            Case Keys.Alt
                Select Case e.KeyCode
                    Case Keys.F
                        FusionAvecgPthFichCat()
                        Form2x3_Load(sender, e)
                    Case Keys.E
                        CopieVers()
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Pool matches alternate between the groups: Lab1/2/3 run matches 1, 3 and 5, the "b" labels
    ''' run 2, 4 and 6, and each result is stored right after its dialog. Label118..120 and their
    ''' "b" twins simply forward to these handlers.
    ''' </summary>
    Private Sub Lab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab1.Click
        LanceMatchPoule(1, Me, Poule3ABAvanceText)
        RangeDonDansPoule2x3DRresults(1)
    End Sub
    Private Sub Label118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label118.Click
        Lab1_Click(sender, e)
    End Sub

    Private Sub Lab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab2.Click
        LanceMatchPoule(3, Me, Poule3ABAvanceText)
        RangeDonDansPoule2x3DRresults(3)
    End Sub
    Private Sub Label119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label119.Click
        Lab2_Click(sender, e)
    End Sub
    Private Sub Lab3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab3.Click
        LanceMatchPoule(5, Me, Poule3ABAvanceText)
        RangeDonDansPoule2x3DRresults(5)
    End Sub
    Private Sub Label120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label120.Click
        Lab3_Click(sender, e)
    End Sub
    Private Sub Lab1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab1b.Click
        LanceMatchPoule(2, Me, Poule3ABAvanceText)
        RangeDonDansPoule2x3DRresults(2)
    End Sub
    Private Sub Label118b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label118b.Click
        Lab1b_Click(sender, e)
    End Sub

    Private Sub Lab2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab2b.Click
        LanceMatchPoule(4, Me, Poule3ABAvanceText)
        RangeDonDansPoule2x3DRresults(4)
    End Sub
    Private Sub Label119b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label119b.Click
        Lab2b_Click(sender, e)
    End Sub

    Private Sub Lab3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab3b.Click
        LanceMatchPoule(6, Me, Poule3ABAvanceText)
        RangeDonDansPoule2x3DRresults(6)
    End Sub
    Private Sub Label120b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label120b.Click
        Lab3b_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A click on a non-empty box remembers a name, and a later click on an empty box pastes it,
    ''' which moves a competitor from a pool into a bracket seat. Boxes TextBox79..81 and
    ''' TextBox179..181 remember the name in TextBox1..3 and TextBox100/102/103 instead of their own
    ''' text.
    ''' </summary>
    Private Sub TextBox79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Click, TextBox9.Click, TextBox10.Click, TextBox14.Click, _
                                                                                                   TextBox46.Click, TextBox45.Click, TextBox44.Click, TextBox41.Click, _
                                                                                                   TextBox40.Click, TextBox39.Click, TextBox81.Click, TextBox80.Click, _
                                                                                                   TextBox79.Click, TextBox3.Click, TextBox2.Click, TextBox1.Click, _
                                                                                                   TextBox34.Click, TextBox35.Click, TextBox36.Click, TextBox100.Click, _
                                                                                                   TextBox181.Click, TextBox180.Click, TextBox179.Click, TextBox103.Click, _
                                                                                                   TextBox102.Click
        Dim chIn As String

        ' Text that is only spaces counts as empty and is replaced by chTemp.
        chIn = Trim(sender.text)

        If chIn = "" Then
            ' si case vide, on remet la chaîne gardée dans chTemp
            sender.text = chTemp
        Else
            Select Case sender.name
                ' A click on a rank box picks up the name of the competitor on that row, not the
                ' rank digit.
                Case "TextBox79" : chTemp = TextBox1.Text
                Case "TextBox80" : chTemp = TextBox2.Text
                Case "TextBox81" : chTemp = TextBox3.Text
                Case "TextBox179" : chTemp = TextBox100.Text
                Case "TextBox180" : chTemp = TextBox102.Text
                Case "TextBox181" : chTemp = TextBox103.Text
                Case Else
                    ' Other boxes remember their own text untrimmed.
                    chTemp = sender.text
            End Select


        End If

    End Sub

    ''' <summary>
    ''' Opens the same FrmClass dialog as LabClasAide2.
    ''' </summary>
    Private Sub LabClasAide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClasAide.Click
        Dim f As FrmClass

        f = New FrmClass()
        f.ShowDialog()
        f.Dispose()


    End Sub

    Private Sub LabClasAide2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClasAide2.Click
        Dim f As FrmClass

        f = New FrmClass()
        f.ShowDialog()
        f.Dispose()

    End Sub

    Private Sub LabRGC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabRGC.Click

        ' Value "2" of gTab(5) does nothing here; "1", "3" and "4" build the result table.
        If gTab(5) = "1" Or gTab(5) = "3" Or gTab(5) = "4" Then TabResultRGCdansPoule()


    End Sub

End Class
