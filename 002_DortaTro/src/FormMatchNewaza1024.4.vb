' Runs the mouse controls of a match scoreboard form: it starts, stops and resets the main and
' medical countdowns, awards forfeit, hansoku and decision wins, swaps the blue and red layouts,
' and shows the winner. In most handlers a left click applies an action and a right click undoes
' or resets it, with the button read from the shared mouse state through sender. Scores and the
' result live in label texts (LabPTSRED, LabPTSBLUE, LabResult). Before overwriting them, the
' forfeit and hansoku handlers save state with SauveAvantClear, and their right click brings it
' back with RestaureAprèsClear followed by ContrôlePoints. When TimerMain reaches zero it stops
' itself and runs ContrôlePoints and ShowVainqueur, and ShowVainqueur writes the outcome letter
' into PanelTeam.Tag.
Partial Public Class FormMatchNewaza1024
    Inherits System.Windows.Forms.Form

#Region " Contrôle des Chronos et Timers "
    Private Sub LabChronoMedBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMedBLUE.MouseDown
        ' sender.MouseButtons is a late-bound read of the shared Control.MouseButtons property, so
        ' it gives the buttons held at this moment rather than e.Button; this is also why the
        ' PictureBox handlers can forward their own sender and still work.
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                ' A left click toggles the blue medical clock: running goes to stopped with a
                ' medium blue background, and stopped goes to running with a yellow background.
                Select Case ChronoMedicBlueStoppé
                    Case False
                        TimerMédicBlue.Enabled = False
                        ChronoMedicBlueStoppé = True
                        LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
                        LabChronoMedBLUE.BackColor = coulBLUEMoyen
                    Case True
                        ' The displayed value is kept as the baseline when the clock starts;
                        ' permuteChronoMedB later subtracts the current value from it to find how
                        ' much was counted.
                        saveTempsMedB = LabChronoMedBLUE.Text
                        TimerMédicBlue.Enabled = True
                        ChronoMedicBlueStoppé = False
                        LabChronoMedBLUE.BackColor = Color.Yellow
                        LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
                End Select
            Case Windows.Forms.MouseButtons.Right
                ' A right click always stops the clock and puts it back to TempsMédical, whatever
                ' state it was in.
                TimerMédicBlue.Enabled = False
                ChronoMedicBlueStoppé = True
                LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
                LabChronoMedBLUE.BackColor = coulBLUEMoyen
                LabChronoMedBLUE.Text = TempsMédical
        End Select
    End Sub
    Private Sub TimerMain_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMain.Tick
        Dim i As Integer
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        ' The label text goes through chMSStoSSint, loses one, is clamped at zero and is written
        ' back through intSStoMSSch, so the label itself holds the remaining time between ticks;
        ' for example, text worth 1 becomes 0 and runs the end sequence.
        i = chMSStoSSint(LabChronoMAIN.Text) - 1
        If i < 0 Then i = 0
        LabChronoMAIN.Text = intSStoMSSch(i)
        ' The end sequence stops the timer before anything else, so it runs once per countdown; if
        ' the clock is restarted while already at zero, the first tick clamps -1 to 0 and runs it
        ' again.
        If i = 0 Then
            TimerMain.Stop()
            TimerMain.Enabled = False
            AfficheTIMEonMain()
            ContrôlePoints()
            ShowVainqueur()
            Me.Refresh()
            SonFinTemps()
        End If
    End Sub
    ''' <summary>
    ''' Does the same as the left-click stop branch of LabChronoMAIN_MouseDown, for callers that are
    ''' not mouse handlers.
    ''' </summary>
    Private Sub StoppeChronoMain()
        TimerMain.Enabled = False
        TimerMain.Stop()
        ChronoMainStoppé = True
        LabChronoMAIN.ForeColor = SystemColors.Control
    End Sub
    Private Sub LabChronoMAIN_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMAIN.MouseDown
        ' Any click on the main clock first hides the team-category label and stops and hides the
        ' blinking finale banner.
        Lab_cat_team_show.Visible = False
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False
        LabFinale.Visible = False
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                Select Case ChronoMainStoppé
                    Case False
                        TimerMain.Enabled = False
                        TimerMain.Stop()
                        ChronoMainStoppé = True
                        LabChronoMAIN.ForeColor = SystemColors.Control
                    Case True
                        TimerMain.Enabled = True
                        ChronoMainStoppé = False
                        LabChronoMAIN.ForeColor = Color.Yellow
                        LabChronoMAIN.BackColor = Color.Black
                End Select
            ' A right click stops the main clock and puts it back to TempsDeCombat on a black
            ' background; the end-of-time colours set by AfficheTIMEonMain are cleared here as
            ' well.
            Case Windows.Forms.MouseButtons.Right
                TimerMain.Enabled = False
                TimerMain.Stop()
                ChronoMainStoppé = True
                LabChronoMAIN.ForeColor = SystemColors.Control
                LabChronoMAIN.BackColor = Color.Black
                LabChronoMAIN.Text = TempsDeCombat
        End Select
    End Sub
    Private Sub LabelMainChronoStick_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelMainChronoStick.MouseDown
        ' Clicks on this label behave exactly like clicks on the main clock.
        LabChronoMAIN_MouseDown(sender, e)
    End Sub
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        LabChronoMedBLUE_MouseDown(sender, e)
    End Sub
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        LabChronoMedRED_MouseDown(sender, e)
    End Sub
    ''' <summary>
    ''' Red on yellow marks the main clock as run out; EffaceTIMEonMain and the right-click reset go
    ''' back to black.
    ''' </summary>
    Private Sub AfficheTIMEonMain()
        LabChronoMAIN.ForeColor = Color.Red
        LabChronoMAIN.BackColor = Color.Yellow
    End Sub
    Private Sub AfficheTIMEonMainGray()
        LabChronoMAIN.ForeColor = Color.LimeGreen
        LabChronoMAIN.BackColor = Color.Gray
    End Sub
#End Region

#Region " Buttons Forfait Hansoku Dec "
    Private Sub LabForfaitBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabForfaitBLUE.MouseDown
        ' A red background on either Ippon label works as a lock: while it is set, the forfeit and
        ' hansoku buttons do nothing.
        If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                ' A blue forfeit gives the win to red: red gets ValeurDuIppon, blue gets 0, and
                ' "F" is appended to the result text after DonneVictRed has written it.
                SauveAvantClear()
                LabPTSRED.Text = ValeurDuIppon
                FormateLabValIpXxxxText()
                LabPTSBLUE.Text = "0"
                DonneVictRed()
                LabResult.Text = LabResult.Text + "F"
            Case Windows.Forms.MouseButtons.Right
                ' The right click undoes the forfeit by restoring the saved state and recomputing
                ' the winner with ContrôlePoints.
                RestaureAprèsClear()
                FormateLabValIpXxxxText()
                ContrôlePoints()
        End Select
    End Sub
    Private Sub LabDécRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabDécRED.MouseDown
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                DonneVictRed()
                ' The result is rebuilt from its two halves with "D" placed after the left score;
                ' LabDécBLUE puts it after the right score instead, so red stays on the left in
                ' both cases.
                LabResult.Text = ScoreGauche(LabResult.Text) & "D / " & ScoreDroite(LabResult.Text)
            Case Windows.Forms.MouseButtons.Right
                LabBannièreWinner.Visible = False
                ' Undoing removes every "D" in the result text, whichever side it was added to,
                ' and hides the winner banner.
                LabResult.Text = Replace(LabResult.Text, "D", "")
        End Select
    End Sub
    Private Sub LabDécBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabDécBLUE.MouseDown
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                DonneVictBlue()
                LabResult.Text = ScoreGauche(LabResult.Text) & " / " & ScoreDroite(LabResult.Text) & "D"
            Case Windows.Forms.MouseButtons.Right
                LabBannièreWinner.Visible = False
                LabResult.Text = Replace(LabResult.Text, "D", "")
        End Select
    End Sub
    Private Sub LabForfaitRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabForfaitRED.MouseDown
        If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                SauveAvantClear()
                LabPTSBLUE.Text = ValeurDuIppon
                FormateLabValIpXxxxText()
                LabPTSRED.Text = "0"
                ' A red forfeit mirrors the blue one: blue gets ValeurDuIppon, red gets 0, and
                ' blue is declared the winner.
                DonneVictBlue()
                LabResult.Text = LabResult.Text + "F"
            Case Windows.Forms.MouseButtons.Right
                RestaureAprèsClear()
                FormateLabValIpXxxxText()
                ContrôlePoints()
        End Select
    End Sub
    Private Sub LabHansokuBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuBLUE.MouseDown
        If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                SauveAvantClear()
                LabPTSRED.Text = ValeurDuIppon
                FormateLabValIpXxxxText()
                LabPTSBLUE.Text = "0"
                DonneVictRed()
                ' A hansoku differs from a forfeit only in the letter appended, "H" instead of
                ' "F".
                LabResult.Text = LabResult.Text + "H"
            Case Windows.Forms.MouseButtons.Right
                RestaureAprèsClear()
                FormateLabValIpXxxxText()
                ContrôlePoints()
        End Select
    End Sub
    Private Sub LabHansokuBLUEdirect_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuBLUEdirect.MouseDown
        If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub
        ' When the result already reads exactly "30 / 0X" after trimming, any button zeroes both
        ' scores and marks both sides with "X"; the left/right handling below runs only otherwise.
        If Trim(LabResult.Text) = "30 / 0X" Then
            LabPTSBLUE.Text = "0"
            LabPTSRED.Text = "0"
            LabResult.Text = "0X / 0X"
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    SauveAvantClear()
                    LabPTSRED.Text = ValeurDuIppon
                    FormateLabValIpXxxxText()
                    LabPTSBLUE.Text = "0"
                    DonneVictRed()
                    ' A direct hansoku on blue appends "X" after red has been given the win.
                    LabResult.Text = LabResult.Text + "X"
                Case Windows.Forms.MouseButtons.Right
                    RestaureAprèsClear()
                    FormateLabValIpXxxxText()
                    ContrôlePoints()
            End Select
        End If
    End Sub
    Private Sub LabHansokuRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuRED.MouseDown
        If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                SauveAvantClear()
                LabPTSBLUE.Text = ValeurDuIppon
                FormateLabValIpXxxxText()
                LabPTSRED.Text = "0"
                DonneVictBlue()
                ' Mirrors LabHansokuBLUE: blue receives ValeurDuIppon and red is zeroed.
                LabResult.Text = LabResult.Text + "H"
            Case Windows.Forms.MouseButtons.Right
                RestaureAprèsClear()
                FormateLabValIpXxxxText()
                ContrôlePoints()
        End Select
    End Sub
    Private Sub LabHansokuREDdirect_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuREDdirect.MouseDown

        If LabIpponBlue.BackColor = Color.Red Or LabIpponRed.BackColor = Color.Red Then Exit Sub

        ' Same special case as the blue direct hansoku, so either direct button can turn that
        ' result into "0X / 0X".
        If Trim(LabResult.Text) = "30 / 0X" Then
            LabPTSBLUE.Text = "0"
            LabPTSRED.Text = "0"
            LabResult.Text = "0X / 0X"
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    SauveAvantClear()
                    LabPTSBLUE.Text = ValeurDuIppon
                    FormateLabValIpXxxxText()
                    LabPTSRED.Text = "0"
                    DonneVictBlue()
                    LabResult.Text = LabResult.Text + "X"
                Case Windows.Forms.MouseButtons.Right
                    RestaureAprèsClear()
                    FormateLabValIpXxxxText()
                    ContrôlePoints()
            End Select
        End If
    End Sub
#End Region

#Region "Change Name Blue ou Red"
    Private Sub LabNameBlue_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNameBlue.DoubleClick
        '--------------------------------------------
        TextBox1.Visible = True
        ' Selection and focus are applied again after the text is set, because assigning Text
        ' clears the selection; the second pair selects the newly loaded name so typing replaces
        ' it.
        TextBox1.SelectAll()
        TextBox1.Focus()
        TextBox1.Text = LabNameBlue.Text
        TextBox1.ForeColor = coulCOMBATBLUE
        TextBox1.SelectAll()
        TextBox1.Focus()
    End Sub
    Private Sub LabNameRed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNameRed.DoubleClick
        '--------------------------------------------
        TextBox1.Visible = True
        TextBox1.SelectAll()
        TextBox1.Focus()
        TextBox1.Text = LabNameRed.Text
        ' The edit box takes the colour of the side being renamed.
        TextBox1.ForeColor = coulCOMBATRED

        TextBox1.SelectAll()
        TextBox1.Focus()
    End Sub
#End Region

#Region "Classic de save perms"
    ''' <summary>
    ''' Moves the time counted on red since its last start over to blue and then runs blue, for when
    ''' the wrong medical clock was started; it ends with blue running and red stopped.
    ''' </summary>
    Private Sub permuteChronoMedR()
        Dim diff As Integer
        '------------------------------
        TimerMédicRed.Enabled = False
        TimerMédicBlue.Enabled = False
        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True
        '-------------------------------
        diff = chMSStoSSint(saveTempsMedR) - chMSStoSSint(LabChronoMedRED.Text)
        LabChronoMedBLUE.Text = intSStoMSSch(chMSStoSSint(LabChronoMedBLUE.Text) - diff)
        LabChronoMedRED.Text = intSStoMSSch(chMSStoSSint(LabChronoMedRED.Text) + diff)
        LabChronoMedBLUE.BackColor = Color.Yellow
        LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
        LabChronoMedRED.BackColor = coulREDMoyen
        ' ---------------------------------------------------------------
        saveTempsMedR = LabChronoMedRED.Text
        saveTempsMedB = LabChronoMedBLUE.Text
        '---------------------------------------------------------------
        TimerMédicBlue.Enabled = True
        ChronoMedicBlueStoppé = False
    End Sub
    ''' <summary>
    ''' Mirror of permuteChronoMedR: moves the time counted on blue back onto red and leaves the red
    ''' clock running.
    ''' </summary>
    Private Sub permuteChronoMedB()
        Dim diff As Integer
        '------------------------------
        TimerMédicRed.Enabled = False
        TimerMédicBlue.Enabled = False
        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True
        '-------------------------------
        diff = chMSStoSSint(saveTempsMedB) - chMSStoSSint(LabChronoMedBLUE.Text)
        LabChronoMedRED.Text = intSStoMSSch(chMSStoSSint(LabChronoMedRED.Text) - diff)
        LabChronoMedBLUE.Text = intSStoMSSch(chMSStoSSint(LabChronoMedBLUE.Text) + diff)
        LabChronoMedRED.BackColor = Color.Yellow
        LabChronoMedRED.ForeColor = coulCOMBATRED
        LabChronoMedBLUE.BackColor = coulBLUEMoyen
        '----------------------------------------------------------------
        saveTempsMedR = LabChronoMedRED.Text
        saveTempsMedB = LabChronoMedBLUE.Text
        '-----------------------------------------------------
        TimerMédicRed.Enabled = True
        ChronoMedicRedStoppé = False
    End Sub
#End Region

    Private Sub EffaceTIMEonMain()
        ' Resets the main clock to TempsDeCombat with its idle black colours.
        LabChronoMAIN.Text = TempsDeCombat
        LabChronoMAIN.BackColor = Color.Black
        LabChronoMAIN.ForeColor = SystemColors.Control
    End Sub

#Region " Permutation Points "
    ''' <summary>
    ''' Swaps the screen positions of the blue and red controls. Blue positions are copied into
    ''' locals first, because blue takes red's position before red can take blue's old one.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim v1r, v1b As Color
        Dim l5d As Point = Label5.Location
        Dim l5d_v As Point = LabIpponBlue.Location
        Dim lavg4_v5 As Point = LabPts5Blue.Location
        Dim L4 As Point = LabPts4Blue.Location
        Dim L3 As Point = LabPts3Blue.Location
        Dim L2 As Point = LabPts2Blue.Location
        Dim L1 As Point = LabPts1Blue.Location
        Dim LAV As Point = LabPtsAVBlue.Location
        Dim nbAV As Point = LabIndicNBAVBlue.Location
        Dim Shid As Point = LabShidoBluePanel.Location
        Dim l_Hans As Point = LabHansokuBLUEdirect.Location
        Dim l_Ha As Point = LabHansokuBLUE.Location
        Dim l_F As Point = LabForfaitBLUE.Location
        Dim l_arrAV As Point = LabarreAVBlue.Location
        Dim l_arrAVR As Point = LabarreAVRed.Location
        Dim cm As Point = PictureBox3.Location
        Dim chCmb As Point = LabChronoMedBLUE.Location
        Dim pc As Point = PictureCartonB.Location
        Dim pcr As Point = PictureCartonR.Location
        Dim ld As Point = LabDécBLUE.Location
        PictureCartonR.Location = pc
        PictureCartonB.Location = pcr
        Label5.Location = Label7.Location
        LabIpponBlue.Location = LabIpponRed.Location
        LabPts5Blue.Location = LabPts5Red.Location
        LabPts4Blue.Location = LabPts4Red.Location
        LabPts3Blue.Location = LabPts3Red.Location
        LabPts2Blue.Location = LabPts2Red.Location
        LabPts1Blue.Location = LabPts1Red.Location
        LabPtsAVBlue.Location = LabPtsAVRed.Location
        LabIndicNBAVBlue.Location = LabIndicNBAVRed.Location
        LabShidoBluePanel.Location = LabShidoRedPanel.Location
        LabHansokuBLUEdirect.Location = LabHansokuREDdirect.Location
        LabHansokuBLUE.Location = LabHansokuRED.Location
        LabForfaitBLUE.Location = LabForfaitRED.Location
        LabDécBLUE.Location = LabDécRED.Location
        PictureBox3.Location = PictureBox4.Location
        Label7.Location = l5d
        LabIpponRed.Location = l5d_v
        LabPts5Red.Location = lavg4_v5
        LabPts4Red.Location = L4
        LabPts3Red.Location = L3
        LabPts2Red.Location = L2
        LabPts1Red.Location = L1
        LabPtsAVRed.Location = LAV
        LabIndicNBAVRed.Location = nbAV
        LabShidoRedPanel.Location = Shid
        LabHansokuREDdirect.Location = l_Hans
        LabHansokuRED.Location = l_Ha
        LabForfaitRED.Location = l_F
        LabDécRED.Location = ld
        ' The advantage bars swap only their X coordinate; each keeps its own Y.
        LabarreAVBlue.Location = New System.Drawing.Point(l_arrAVR.X, l_arrAV.Y)
        LabarreAVRed.Location = New System.Drawing.Point(l_arrAV.X, l_arrAVR.Y)
        PictureBox4.Location = cm
        LabChronoMedBLUE.Location = LabChronoMedRED.Location
        LabChronoMedRED.Location = chCmb

        ' After the swap, whichever of Label5 and Label7 is now on the left gives its colour to
        ' the blue value labels, and the one on the right gives its colour to the red value
        ' labels.
        Dim lec = Label7.Left - Label5.Left

        If lec > 0 Then
            v1r = Label5.BackColor
            v1b = Label7.BackColor
        ElseIf lec < 0 Then
            v1r = Label7.BackColor
            v1b = Label5.BackColor
        End If

        LabValIpBlue.BackColor = v1r
        Label2.BackColor = v1r
        Label6.BackColor = v1r
        Label8.BackColor = v1r
        Label9.BackColor = v1r
        Label10.BackColor = v1r
        LabValIpRed.BackColor = v1b
        Label15.BackColor = v1b
        Label14.BackColor = v1b
        Label13.BackColor = v1b
        Label12.BackColor = v1b
        Label11.BackColor = v1b
    End Sub
#End Region

#Region " Save Texte"

    ''' <summary>
    ''' Right-aligns a value into exactly three characters: "7" gives "  7", an empty or blank
    ''' string gives three spaces, and longer text keeps its last three characters, so "1234" gives
    ''' "234".
    ''' </summary>
    Private Function FormatPourSave(ByVal ch As String) As String
        Dim ch0 As String
        Dim l As Integer
        ch0 = Trim(ch)
        l = Len(ch0)
        If l = 0 Then FormatPourSave = "   " : Exit Function
        If l = 1 Then FormatPourSave = "  " & ch0 : Exit Function
        If l = 2 Then FormatPourSave = " " & ch0 : Exit Function
        If l > 2 Then FormatPourSave = Mid(ch0, Len(ch0) - 2, 3) : Exit Function
        FormatPourSave = ch
    End Function

#End Region

#Region " Button ShowVainqueur"

    Private Sub PictFLAG_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictFLAG.MouseDown
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                ' A left click recomputes the points before judging the winner; a right click only
                ' hides the banner.
                ContrôlePoints()
                ShowVainqueur()
            Case Windows.Forms.MouseButtons.Right
                LabBannièreWinner.Visible = False
        End Select
    End Sub
    Private Sub ShowVainqueur()
        ' The function's result code picks the banner and the colour code for
        ' Met_le_bouton_jaune…: 0 is a draw, 1 and 3 are red wins, and 2 and 4 are blue wins, with
        ' 3 and 4 decided on advantages.
        Select Case WinIs_0Egal_1Red_2Blue_3NbAVRed_4NbAVBlue()
            Case 0 ' Is no win at all
                DonneEgalité()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(4)
                ' Only a Tag of exactly 32 characters is rewritten, into its first 15 characters
                ' plus an outcome letter (H, R or B). The result is 16 characters long, so later
                ' calls leave it alone until the Tag is set to 32 characters again.
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) & "H"
            Case 1 ' Red Win
                DonneVictRed()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(1)
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) & "R"
            Case 2 ' Blue Win
                DonneVictBlue()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(2)
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) & "B"
            Case 3   ' NbAV Red Win
                DonneVictNbAVRed()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(1)
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) & "R"
            Case 4  ' NbAV Blue Win
                DonneVictNbAVBlue()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(2)
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) & "B"
        End Select
        ' Runs for every outcome, after the Tag may have been shortened.
        Met_Result_Team_dans_Panel_Team_Tag_NW()
    End Sub
    Private Sub DonneVictNbAVRed()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATRED
        ' ----------------------------------------------------------------------------------
        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(162) & "  " & TabLangCur(203)
        ' ----------------------------------------------------------------------------------
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        ' Unlike the decision buttons, an advantage win puts the winner's points first, so for red
        ' the text reads "<red points>NBAV / <blue points>".
        LabResult.Text = LabPTSRED.Text & "NBAV / " & LabPTSBLUE.Text
    End Sub
    Private Sub DonneVictNbAVBlue()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        ' ----------------------------------------------------------------------------------
        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(126) & "  " & TabLangCur(203)
        ' ----------------------------------------------------------------------------------
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        ' The blue winner's points come first here, which is the reverse of the usual red-left
        ' layout.
        LabResult.Text = LabPTSBLUE.Text & "NBAV / " & LabPTSRED.Text
    End Sub
    Private Sub PictLogoJJIF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictLogoJJIF.Click
        ' Shows the localized text of entry 190 followed by a contact string.
        MsgBox(TabLangCur(190) & " contact@author.example")
    End Sub
#End Region

#Region " Texte Finales Win Super "

    Private Sub TexteDéfileTexteFinales_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TexteDéfileTexteFinales.Tick
        ' Each tick flips the finale banner between red-on-yellow and yellow-on-red, which makes
        ' it blink at the timer's interval.
        Select Case LabFinale.BackColor = Color.Red
            Case False
                LabFinale.BackColor = Color.Red
                LabFinale.ForeColor = Color.Yellow
            Case True
                LabFinale.BackColor = Color.Yellow
                LabFinale.ForeColor = Color.Red
        End Select
    End Sub
    Private Sub LabFinale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabFinale.Click
        ' Clicking the banner stops the blinking and hides it; a click on the main clock does the
        ' same.
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False
    End Sub

#End Region

#Region "Big Avantage"
    ''' <summary>
    ''' 0 hides both large advantage labels, 1 shows only red and 2 shows only blue; any other value
    ''' leaves them as they are.
    ''' </summary>
    Private Sub MontreBigAvantage0rien1rouge2bleu(ByVal Av0rien1rouge2bleu As Byte)
        Select Case Av0rien1rouge2bleu
            Case 0
                LabAvantageBIGROUGE.Visible = False
                LabAvantageBIGBLEU.Visible = False
            Case 1
                LabAvantageBIGROUGE.Visible = True
                LabAvantageBIGBLEU.Visible = False
            Case 2
                LabAvantageBIGROUGE.Visible = False
                LabAvantageBIGBLEU.Visible = True
        End Select
    End Sub

    Private Sub SiPTSEgalAfficheBIGavantage()
        Dim PtsR, PtsB, AVR, AVB As Integer
        ' Val reads the leading number of each label and gives 0 for text that does not start with
        ' a number.
        PtsR = Val(LabPTSRED.Text)
        PtsB = Val(LabPTSBLUE.Text)
        AVR = Val(LabIndicNBAVRed.Text)
        AVB = Val(LabIndicNBAVBlue.Text)

        ' Advantages count only when the points are level; for example, 4-4 with advantages 2 to 1
        ' shows red's large label, while any points difference hides both.
        Select Case PtsR = PtsB
            Case True
                Select Case True
                    Case AVR > AVB
                        MontreBigAvantage0rien1rouge2bleu(1)
                    Case AVB > AVR
                        MontreBigAvantage0rien1rouge2bleu(2)
                    Case AVB = AVR
                        MontreBigAvantage0rien1rouge2bleu(0)
                End Select
            Case False
                MontreBigAvantage0rien1rouge2bleu(0)
        End Select
    End Sub
#End Region
    Private Sub Label52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label52.Click
        ' Plays the end-of-time sound on demand, outside the countdown.
        SonFinTemps()
    End Sub
    Private Sub LabAnnule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAnnule.Click
        ' The cancel flag is set before Close, so code that runs while or after the form closes
        ' can see that the match was cancelled.
        MatchAnnulé = True
        Me.Close()
    End Sub

End Class
