''' <summary>
''' The Ne-waza scoreboard's handlers and helpers that its other pieces call or its controls raise:
''' the points, advantage, ippon and shido labels, the clocks, the winner banner and the team panel.
''' They follow the Fighting scoreboards' handlers of the same names on this form's controls.
''' </summary>
Partial Public Class FormMatchNewaza1024
    Inherits System.Windows.Forms.Form

#Region "Initialisation et remise à zéro"

    Private Sub InitialiseTimerMain()
        TimerMain.Enabled = False
        TimerMain.Interval = 1000
        ChronoMainStoppé = True
        LabChronoMAIN.Text = TempsDeCombat
        LabChronoMAIN.BackColor = Color.Black
        LabChronoMAIN.ForeColor = SystemColors.Control
    End Sub

    Private Sub InitialiseTimerMédicRed()
        TimerMédicRed.Enabled = False
        TimerMédicRed.Interval = 1000
        ChronoMedicRedStoppé = True
        LabChronoMedRED.Text = TempsMédical
        saveTempsMedR = TempsMédical
    End Sub

    Private Sub InitialiseTimerMédicBlue()
        TimerMédicBlue.Enabled = False
        TimerMédicBlue.Interval = 1000
        ChronoMedicBlueStoppé = True
        LabChronoMedBLUE.Text = TempsMédical
        saveTempsMedB = TempsMédical
    End Sub

    ''' <summary>
    ''' Empties the board for the bout: points, point counts, ippons, advantages, shidos, result
    ''' and banner. The clocks are left as they are.
    ''' </summary>
    Private Sub Clear()
        LabPTSRED.Text = "0" : LabPTSBLUE.Text = "0"
        intComptePTSRed = 0 : intComptePTSBlue = 0
        For Each L As Label In New Label() {LabPts1Blue, LabPts2Blue, LabPts3Blue, LabPts4Blue, LabPts5Blue, LabPts1Red, LabPts2Red, LabPts3Red, LabPts4Red, LabPts5Red}
            L.Text = ""
        Next
        LabIpponBlue.BackColor = Color.Black : LabIpponRed.BackColor = Color.Black
        EffBarresAV()
        ContrôlePoints()
        intShidosBlueAllumés = 0 : intShidosRedAllumés = 0
        LabShidoBluePanel.Text = "Shido" : LabShidoRedPanel.Text = "Shido"
        AllumeShidosBlueAndRed()
        LabBannièreWinner.Visible = False
        MontreBigAvantage0rien1rouge2bleu(0)
        FormateLabValIpXxxxText()
        MAJdeLabresult()
    End Sub

    ''' <summary>
    ''' The result reads "winner / loser" points, the higher first (red first when level); in team
    ''' mode the team totals follow the bout.
    ''' </summary>
    Private Sub MAJdeLabresult()
        If Val(LabPTSBLUE.Text) > Val(LabPTSRED.Text) Then
            LabResult.Text = Trim(LabPTSBLUE.Text) & " / " & Trim(LabPTSRED.Text)
        Else
            LabResult.Text = Trim(LabPTSRED.Text) & " / " & Trim(LabPTSBLUE.Text)
        End If
        If b_Equipe_NW Then Met_à_jour_scoreTeam_plus_total_actuel()
    End Sub

    Private Sub CentrageNomCat()
        ' Only the left edges are aligned, and widths are not compared.
        LabNomCat.Left = LabFinale.Left
    End Sub

#End Region

#Region "Points, avantages, ippon, shidos"

    ''' <summary>
    ''' LabPts1 to LabPts5 count the actions worth 1 to 5 points: left click adds one (and its
    ''' value to the side's points), right click takes one away.
    ''' </summary>
    Private Sub LabPtsN_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        LabPts1Blue.MouseDown, LabPts2Blue.MouseDown, LabPts3Blue.MouseDown, LabPts4Blue.MouseDown, LabPts5Blue.MouseDown,
        LabPts1Red.MouseDown, LabPts2Red.MouseDown, LabPts3Red.MouseDown, LabPts4Red.MouseDown, LabPts5Red.MouseDown
        Dim L As Label = CType(sender, Label)
        Dim Valeur As Integer = CInt(Mid(L.Name, 7, 1))
        Dim Rouge As Boolean = L.Name.EndsWith("Red")
        Dim Nb As Integer = CInt(Val(L.Text))
        Select Case e.Button
            Case MouseButtons.Left
                Nb += 1
            Case MouseButtons.Right
                If Nb < 1 Then Exit Sub
                Nb -= 1
                Valeur = -Valeur
            Case Else
                Exit Sub
        End Select
        If Nb = 0 Then L.Text = "" Else L.Text = CStr(Nb)
        If Rouge Then
            intComptePTSRed += Valeur
            LabPTSRED.Text = CStr(Val(LabPTSRED.Text) + Valeur)
        Else
            intComptePTSBlue += Valeur
            LabPTSBLUE.Text = CStr(Val(LabPTSBLUE.Text) + Valeur)
        End If
        FormateLabValIpXxxxText()
        SiPTSEgalAfficheBIGavantage()
        MAJdeLabresult()
    End Sub

    Private Sub IncrémenteBarreAVBlue()
        intCompteAVBlue = intCompteAVBlue + 1
        LabIndicNBAVBlue.Text = Val(intCompteAVBlue)
        RedimensionneBarresAV()
    End Sub

    Private Sub DécrémenteBarreAVBlue()
        ' The count never goes below 0.
        If intCompteAVBlue < 1 Then Exit Sub
        intCompteAVBlue -= 1
        LabIndicNBAVBlue.Text = Val(intCompteAVBlue)
        RedimensionneBarresAV()
    End Sub

    ''' <summary>
    ''' Advantages: left click on the AV label or its count adds one, right click takes one away.
    ''' </summary>
    Private Sub LabPtsAVBlue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabPtsAVBlue.MouseDown, LabIndicNBAVBlue.MouseDown
        If e.Button = MouseButtons.Left Then IncrémenteBarreAVBlue()
        If e.Button = MouseButtons.Right Then DécrémenteBarreAVBlue()
        SiPTSEgalAfficheBIGavantage()
    End Sub

    Private Sub LabPtsAVRed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabPtsAVRed.MouseDown, LabIndicNBAVRed.MouseDown
        If e.Button = MouseButtons.Left Then IncrémenteBarreAVRed()
        If e.Button = MouseButtons.Right Then DécrémenteBarreAVRed()
        SiPTSEgalAfficheBIGavantage()
    End Sub

    ''' <summary>
    ''' Each advantage is a tenth of the full bar; the bars are drawn from the counters, so calling
    ''' this again changes nothing.
    ''' </summary>
    Private Sub RedimensionneBarresAV()
        Dim Pas As Integer = intLongMaxDeBarres \ 10
        LabarreAVBlue.Height = Math.Min(intLongMaxDeBarres, Math.Max(0, intCompteAVBlue) * Pas)
        LabarreAVRed.Height = Math.Min(intLongMaxDeBarres, Math.Max(0, intCompteAVRed) * Pas)
        MontreBarresAV()
    End Sub

    ''' <summary>
    ''' Ippon (submission): left click gives the side the ippon value and the bout, the clock
    ''' stops; right click brings back the score from before it.
    ''' </summary>
    Private Sub LabIpponBlue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIpponBlue.MouseDown
        Select Case e.Button
            Case MouseButtons.Left
                If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub
                StoppeChronoMain()
                SauveAvantClear()
                LabPTSBLUE.Text = ValeurDuIppon
                LabPTSRED.Text = "0"
                LabIpponBlue.BackColor = Color.Red
                FormateLabValIpXxxxText()
                DonneVictBlue()
            Case MouseButtons.Right
                If LabIpponBlue.BackColor <> Color.Red Then Exit Sub
                RestaureAprèsClear()
                LabIpponBlue.BackColor = Color.Black
                FormateLabValIpXxxxText()
                ContrôlePoints()
        End Select
    End Sub

    Private Sub LabIpponRed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIpponRed.MouseDown
        Select Case e.Button
            Case MouseButtons.Left
                If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub
                StoppeChronoMain()
                SauveAvantClear()
                LabPTSRED.Text = ValeurDuIppon
                LabPTSBLUE.Text = "0"
                LabIpponRed.BackColor = Color.Red
                FormateLabValIpXxxxText()
                DonneVictRed()
            Case MouseButtons.Right
                If LabIpponRed.BackColor <> Color.Red Then Exit Sub
                RestaureAprèsClear()
                LabIpponRed.BackColor = Color.Black
                FormateLabValIpXxxxText()
                ContrôlePoints()
        End Select
    End Sub

    ''' <summary>
    ''' Shidos: left click lights one more lamp (4 at most), right click puts one out; the panel
    ''' shows the count, or "Shido" at none.
    ''' </summary>
    Private Sub LabShidoBluePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoBluePanel.MouseDown
        intShidosBlueAllumés = ShidoSuivant(intShidosBlueAllumés, e.Button)
        If intShidosBlueAllumés = 0 Then LabShidoBluePanel.Text = "Shido" Else LabShidoBluePanel.Text = CStr(intShidosBlueAllumés)
        AllumeShidosBlueAndRed()
    End Sub

    Private Sub LabShidoRedPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoRedPanel.MouseDown
        intShidosRedAllumés = ShidoSuivant(intShidosRedAllumés, e.Button)
        If intShidosRedAllumés = 0 Then LabShidoRedPanel.Text = "Shido" Else LabShidoRedPanel.Text = CStr(intShidosRedAllumés)
        AllumeShidosBlueAndRed()
    End Sub

    Private Function ShidoSuivant(ByVal Nb As Integer, ByVal Bouton As MouseButtons) As Integer
        If Bouton = MouseButtons.Left And Nb < 4 Then Return Nb + 1
        If Bouton = MouseButtons.Right And Nb > 0 Then Return Nb - 1
        Return Nb
    End Function

#End Region

#Region "Vainqueur"

    Private Function NomCouleurBleu() As String
        ' The blue side is "BLUE" when the options give the Ne-waza fighter a blue suit, else "WHITE".
        If CombattantNeWazaBleu Then Return TabLangCur(163) Else Return TabLangCur(126)
    End Function

    Private Sub DonneVictRed()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(162)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text
    End Sub

    Private Sub DonneVictBlue()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) + " " + NomCouleurBleu()
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & " / " & LabPTSRED.Text
    End Sub

    Private Sub DonneEgalité()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(165)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text
    End Sub

    Private Sub LabBannièreWinner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabBannièreWinner.Click
        LabBannièreWinner.Visible = False
    End Sub

    Private Sub LabNomCat_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNomCat.DoubleClick
        ' Enter (KeyUp) puts TextBox2's text back into LabNomCat.
        TextBox2.Visible = True
        TextBox2.Text = LabNomCat.Text
        TextBox2.ForeColor = Color.Black
        TextBox2.SelectAll()
        TextBox2.Focus()
    End Sub

#End Region

#Region "Chronos"

    ''' <summary>
    ''' Left click toggles the red medical clock; right click always stops it and resets it to
    ''' TempsMédical.
    ''' </summary>
    Private Sub LabChronoMedRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMedRED.MouseDown
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                Select Case ChronoMedicRedStoppé
                    Case False
                        TimerMédicRed.Enabled = False
                        ChronoMedicRedStoppé = True
                        LabChronoMedRED.ForeColor = coulCOMBATRED
                        LabChronoMedRED.BackColor = coulREDMoyen
                    Case True
                        saveTempsMedR = LabChronoMedRED.Text
                        TimerMédicRed.Enabled = True
                        ChronoMedicRedStoppé = False
                        LabChronoMedRED.BackColor = Color.Yellow
                        LabChronoMedRED.ForeColor = coulCOMBATRED
                End Select
            Case Windows.Forms.MouseButtons.Right
                TimerMédicRed.Enabled = False
                ChronoMedicRedStoppé = True
                LabChronoMedRED.ForeColor = coulCOMBATRED
                LabChronoMedRED.BackColor = coulREDMoyen
                LabChronoMedRED.Text = TempsMédical
        End Select
    End Sub

    ''' <summary>
    ''' The medical clocks count down one second a tick; at zero the clock stops and shows "TIME".
    ''' </summary>
    Private Sub TimerMédicBlue_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMédicBlue.Tick
        Dim i As Integer = chMSStoSSint(LabChronoMedBLUE.Text) - 1
        LabChronoMedBLUE.Text = intSStoMSSch(i)
        If i <= 0 Then
            TimerMédicBlue.Enabled = False
            ChronoMedicBlueStoppé = True
            LabChronoMedBLUE.Text = "TIME"
            SonFinTemps()
        End If
    End Sub

    Private Sub TimerMédicRed_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMédicRed.Tick
        Dim i As Integer = chMSStoSSint(LabChronoMedRED.Text) - 1
        LabChronoMedRED.Text = intSStoMSSch(i)
        If i <= 0 Then
            TimerMédicRed.Enabled = False
            ChronoMedicRedStoppé = True
            LabChronoMedRED.Text = "TIME"
            SonFinTemps()
        End If
    End Sub

    ''' <summary>
    ''' The pause-time icon opens the rest timer with the Ne-waza bout time.
    ''' </summary>
    Private Sub PictChronoMainTémoin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictChronoMainTémoin.Click
        Dim Minuterie As New FormMinuterie
        Minuterie.ShowDialog()
        Minuterie.Dispose()
    End Sub

#End Region

#Region "Equipe"

    Private Sub Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(ByVal Cbt As Control, ByVal coul As Integer)
        Select Case coul
            Case 1
                Cbt.BackColor = Color.Red : Cbt.ForeColor = Color.White
            Case 2
                Cbt.BackColor = Color.RoyalBlue : Cbt.ForeColor = Color.White
            Case 3
                Cbt.BackColor = Color.Yellow : Cbt.ForeColor = Color.Black
            Case 4
                Cbt.BackColor = Color.Green : Cbt.ForeColor = Color.Black
            Case Else
                Cbt.BackColor = Color.DarkGray : Cbt.ForeColor = Color.Black
        End Select
    End Sub

    ''' <summary>
    ''' The bout in progress (the yellow one) takes the colour of its result: 1 red, 2 blue,
    ''' 4 green for a draw, 0 grey.
    ''' </summary>
    Private Sub Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(ByVal coul As Integer)
        Dim Cbt As Control = Cbt_Jaune_Actuel()
        If Cbt IsNot Nothing Then Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt, coul)
    End Sub

    Private Function Cbts() As Label()
        Return New Label() {Cbt1, Cbt2, Cbt3, Cbt4, Cbt5, Cbt6, Cbt7}
    End Function

    Private Function str_Coul_de_Cbt(ByVal Cbt As Control) As String
        If Cbt.BackColor = Color.Red Then Return "R"
        If Cbt.BackColor = Color.RoyalBlue Then Return "B"
        If Cbt.BackColor = Color.Yellow Then Return "Y"
        If Cbt.BackColor = Color.Green Then Return "V"
        Return "G"
    End Function

    ''' <summary>
    ''' Counts the bouts each team has won (red or blue buttons), writes the team result
    ''' ("victories/victories", the leader first, in its colour; black when level) and keeps the
    ''' whole panel in PanelTeam.Tag: 7 bout colours, then R-victories-0-points, B-victories-0-points,
    ''' and the leader (R, B or H).
    ''' </summary>
    Private Sub Met_Result_Team_dans_Panel_Team_Tag_NW()
        Dim VR As Integer = 0, VB As Integer = 0
        Dim res As String = ""
        For Each Cbt As Label In Cbts()
            If str_Coul_de_Cbt(Cbt) = "R" Then VR += 1
            If str_Coul_de_Cbt(Cbt) = "B" Then VB += 1
            res &= str_Coul_de_Cbt(Cbt) & "-"
        Next
        Lab_nb_V_R.Text = CStr(VR)
        Lab_nb_V_B.Text = CStr(VB)
        Dim PR As Integer = CInt(Val(Lab_nb_PTS_R.Text)), PB As Integer = CInt(Val(Lab_nb_PTS_B.Text))
        Dim Gagnant As String = "H"
        If VR > VB Or (VR = VB And PR > PB) Then Gagnant = "R"
        If VB > VR Or (VR = VB And PB > PR) Then Gagnant = "B"
        Select Case Gagnant
            Case "R"
                Lab_Resul_Team.Text = VR & "/" & VB
                Lab_Resul_Team.ForeColor = Color.Red
            Case "B"
                Lab_Resul_Team.Text = VB & "/" & VR
                Lab_Resul_Team.ForeColor = Color.RoyalBlue
            Case Else
                Lab_Resul_Team.Text = VR & "/" & VB
                Lab_Resul_Team.ForeColor = Color.Black
        End Select
        PanelTeam.Tag = res & "R-" & VR & "-0-" & PR & "-B-" & VB & "-0-" & PB & "-" & Gagnant
        MestoolTip.SetToolTip(PanelTeam, CStr(PanelTeam.Tag))
    End Sub

    ''' <summary>
    ''' The team panel is kept in the bout's slot (1601 in pools, else 1600 + NumMatch) as its Tag,
    ''' so that the team match can be reopened where it was left.
    ''' </summary>
    Private Sub SauvePanelTeam()
        Met_Result_Team_dans_Panel_Team_Tag_NW()
        If TypTabDePoules Then gTab(1601) = CStr(PanelTeam.Tag) Else gTab(1600 + NumMatch) = CStr(PanelTeam.Tag)
    End Sub

    Private Sub ChargePanelTeam()
        Dim ch As String
        If TypTabDePoules Then ch = gTab(1601) Else ch = gTab(1600 + NumMatch)
        Dim T() As String = Split(Trim(ch), "-")
        If UBound(T) >= 15 Then
            Dim Cb() As Label = Cbts()
            For i As Integer = 0 To 6
                Select Case T(i)
                    Case "R" : Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cb(i), 1)
                    Case "B" : Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cb(i), 2)
                    Case "Y" : Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cb(i), 3)
                    Case "V" : Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cb(i), 4)
                    Case Else : Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cb(i), 0)
                End Select
            Next
            Lab_nb_PTS_R.Text = T(10)
            Lab_nb_PTS_B.Text = T(14)
        Else
            For Each Cbt As Label In Cbts()
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt, 0)
            Next
            Lab_nb_PTS_R.Text = "0" : Lab_nb_PTS_B.Text = "0"
        End If
        Valide_Scores_précédents()
        Met_Result_Team_dans_Panel_Team_Tag_NW()
        LabPTSRED.Text = "0" : LabPTSBLUE.Text = "0"
    End Sub

    ''' <summary>
    ''' Left click starts the next bout of the team match on that button (after the bout in
    ''' progress has been confirmed with the little flag); right click greys it after a question.
    ''' </summary>
    Private Sub Cbt1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cbt1.MouseDown, Cbt2.MouseDown, Cbt3.MouseDown, Cbt4.MouseDown, Cbt5.MouseDown, Cbt6.MouseDown, Cbt7.MouseDown
        ctrl_en_cours = sender
        LabFinale.Visible = False
        LabBannièreWinner.Visible = False
        Select Case e.Button
            Case MouseButtons.Left
                If Cbt_Jaune_Actuel() IsNot Nothing Then
                    MsgBox(TabLangCur(336))
                    Timer1.Interval = 50
                    Timer1.Tag = 0
                    Timer1.Start()
                    Exit Sub
                End If
                If MsgBox(TabLangCur(334), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Attention") <> MsgBoxResult.Yes Then Exit Sub
                Met_à_jour_scoreTeam_plus_total_actuel()
                Valide_Scores_précédents()
                Clear()
                InitialiseTimerMain() : InitialiseTimerMédicRed() : InitialiseTimerMédicBlue()
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(sender, 3)
                Dim n As Integer = CInt(Mid(sender.Name, 4))
                Lab_cat_team_show.Font = New Font("Microsoft Sans Serif", 140, FontStyle.Bold)
                Lab_cat_team_show.ForeColor = Color.Green
                Lab_cat_team_show.Text = Choose(n, Team_cat_1, Team_cat_2, Team_cat_3, Team_cat_4, Team_cat_5, Team_cat_6, Team_cat_7)
                ' Large on the main clock as on FightingBIS, whose team panel sits just above its clock (here
                ' the panel lies beside the clock at the bottom of the screen).
                Lab_cat_team_show.Top = LabChronoMAIN.Top : Centre_Ctlx_sur_Ctlmod(Lab_cat_team_show, LabChronoMAIN)
                Lab_cat_team_show.Visible = True
                Lab_cat_team_show.BringToFront()
            Case MouseButtons.Right
                If MsgBox("Efface ?", MsgBoxStyle.YesNo, "Attention") = MsgBoxResult.Yes Then
                    Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(sender, 0)
                    Met_Result_Team_dans_Panel_Team_Tag_NW()
                End If
        End Select
    End Sub

    Private Sub Lab_cat_team_show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_cat_team_show.Click
        Lab_cat_team_show.Visible = False
    End Sub

    ''' <summary>
    ''' The team flag ends the team match: left click settles the bout in progress, then gives the
    ''' team with more bouts won (then more points) the match; right click hides the banner.
    ''' </summary>
    Private Sub Pict_FlagWin_Team_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pict_FlagWin_Team.MouseDown
        Select Case e.Button
            Case MouseButtons.Left
                If Cbt_Jaune_Actuel() IsNot Nothing Then
                    ContrôlePoints()
                    ShowVainqueur()
                End If
                Met_Result_Team_dans_Panel_Team_Tag_NW()
                LabBannièreWinner.BackColor = Color.LightGreen
                Select Case Lab_Resul_Team.ForeColor
                    Case Color.Red
                        LabBannièreWinner.ForeColor = coulCOMBATRED
                        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & TabLangCur(162) & " " & Lab_Resul_Team.Text
                    Case Color.RoyalBlue
                        LabBannièreWinner.ForeColor = coulCOMBATBLUE
                        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & NomCouleurBleu() & " " & Lab_Resul_Team.Text
                    Case Else
                        LabBannièreWinner.ForeColor = Color.Black
                        LabBannièreWinner.Text = TabLangCur(165)
                End Select
                LabBannièreWinner.Visible = True
                LabBannièreWinner.BringToFront()
            Case MouseButtons.Right
                LabBannièreWinner.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Makes the team flag blink for 30 ticks when a new bout is asked for before the bout in
    ''' progress was confirmed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Pict_FlagWin_Team.Visible = Not Pict_FlagWin_Team.Visible
        Timer1.Tag += 1
        If Timer1.Tag >= 30 Then
            Timer1.Stop()
            Pict_FlagWin_Team.Visible = True
        End If
    End Sub

#End Region

End Class
