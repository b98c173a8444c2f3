' Drives the match form's hold-down timers, medical timers and direct-defeat buttons from mouse
' clicks. Each handler reads the pressed buttons, switches a timer and its matching ...Stoppé flag
' together, restyles the labels and logs the event with EnrichitTicketFight, often through a
' throwaway Control whose Name identifies the event. The red and blue hold-down chronos exclude
' each other: a click on one side while the other side's chrono is live is rerouted. Medical
' chronos are enlarged over the main chrono while running and put back from saved geometry when
' stopped. The penalty and injury buttons share one path that awards 14 points to the opponent,
' and right-click undoes it.
Imports System.Drawing

Imports System.Data.OleDb

Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    'Immob rouge souris

    Private Sub Label36_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label36.MouseDown

        ' A blue hold-down counts as live while its timer runs or while its chrono still shows
        ' anything but "00", because only EffaceChronoImmobBlue puts "00" back. In that case the
        ' red click is handed to LabChronoImmobBLUEInverseBLUERED instead of starting a red hold.
        ' At "15" nothing happens at all.
        If ImmobBlueTimer.Enabled = True Or LabChronoImmobBLUE.Text <> "00" Then
            If LabChronoImmobBLUE.Text = "15" Then Exit Sub
            LabChronoImmobBLUEInverseBLUERED()
            Exit Sub
        End If

        ' Reads the buttons held at this moment through the late-bound shared Control.MouseButtons
        ' rather than e.Button. Forwarded calls with another sender therefore behave the same. A
        ' combined press matches neither case, so nothing happens.
        Select Case sender.MouseButtons
            Case MouseButtons.Left
                ' ChronoImmobRougeStoppé must stay in step with ImmobRougeTimer, so every branch
                ' that starts or stops the timer also sets the flag.
                Select Case ChronoImmobRougeStoppé
                    Case False
                        Label46.Text = "Sonomama"
                        ' The temporary control exists only to carry the event name into the
                        ' ticket and is disposed right after.
                        Dim ctlFin As New Control
                        ctlFin.Name = "ctlImmobRFin"
                        EnrichitTicketFight(ctlFin)
                        ctlFin.Dispose()
                        ' Stopping the hold (Sonomama) also stops the main match chrono.
                        StoppeChronoMainCourt()
                        ImmobRougeTimer.Enabled = False
                        ImmobRougeTimer.Stop()
                        ChronoImmobRougeStoppé = True
                    Case True
                        ' Starting a hold while the main chrono is stopped first simulates a click
                        ' on it, so the match time runs along with the hold.
                        If Not MainTimer.Enabled Then LabChronoMAIN_MouseDown(sender, e)
                        Label46.Text = "Osaekomi"
                        Dim ctlStart As New Control
                        ctlStart.Name = "ctlImmobRStart"
                        EnrichitTicketFight(ctlStart)
                        ctlStart.Dispose()
                        ImmobRougeTimer.Enabled = True
                        ImmobRougeTimer.Start()
                        ActiveOsaeR()
                        ChronoImmobRougeStoppé = False
                        ' Only the bar of the side holding is shown, so the red bar replaces any
                        ' blue one.
                        LabBarFondBleu.Visible = False
                        LabBarForeBleu.Visible = False
                        LabBarFondRouge.Visible = True
                        LabBarForeRouge.Visible = True
                End Select

            ' effacement si remise à zero
            Case MouseButtons.Right
                ' A right click on a running hold ends it (Toketa) and logs it under the same
                ' event name as Sonomama. The timer is turned off but ChronoImmobRougeStoppé is
                ' left as it was, and the chrono keeps its value.
                If ImmobRougeTimer.Enabled = True Then
                    Label46.Text = "Toketa"
                    Dim ctlToketa As New Control
                    ctlToketa.Name = "ctlImmobRFin"
                    EnrichitTicketFight(ctlToketa)
                    ctlToketa.Dispose()
                    ImmobRougeTimer.Enabled = False
                Else
                    ' With the timer already off, a right click clears the red hold completely.
                    EffaceChronoImmobRouge()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Like the left-click Sonomama branch, but it writes no ticket entry and leaves the main
    ''' chrono alone. Fore and back colours are both black, so the digits are hidden.
    ''' </summary>
    Private Sub SonoMamaRed()
        Label46.Text = "Sonomama"
        ImmobRougeTimer.Enabled = False
        ImmobRougeTimer.Stop()
        ChronoImmobRougeStoppé = True
        LabChronoImmobRED.ForeColor = Color.Black
        LabChronoImmobRED.BackColor = Color.Black
    End Sub
    ' idem avec force: effacement si remise à zero
    Private Sub EffaceChronoImmobRouge()
        ' Label46 goes back to its default caption.
        Label46.Text = "Osaekomi"
        ImmobRougeTimer.Enabled = False
        ImmobRougeTimer.Stop()
        ChronoImmobRougeStoppé = True
        LabChronoImmobRED.ForeColor = SystemColors.GrayText
        LabChronoImmobRED.BackColor = Color.Black
        ' Writing "00" is what lets a blue click start a blue hold again, since the blue handler
        ' tests for this exact text.
        LabChronoImmobRED.Text = "00"
        EffaceTIMEonRouge()
        LabBarForeRouge.Width = 0
        ' Per the comment in Init, a value of 2 is past the end of the curve, so no bar animation
        ' runs.
        tpRinc = 2
        LabBarFondRouge.Visible = False
        LabBarForeRouge.Visible = False
        LabValImmobR.Text = ""
        LabValImmobR.Visible = False
    End Sub


    'Immob bleu souris
    Private Sub Label38_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label38.MouseDown
        ' Mirror of the red test: a live red hold reroutes the blue click to
        ' LabChronoImmobREDInverseBLUERED, and at "15" the click does nothing.
        If ImmobRougeTimer.Enabled = True Or LabChronoImmobRED.Text <> "00" Then
            If LabChronoImmobRED.Text = "15" Then Exit Sub
            LabChronoImmobREDInverseBLUERED()
            Exit Sub
        End If

        ' Same late-bound read of the currently pressed buttons as the red handler.
        Select Case sender.MouseButtons
            Case MouseButtons.Left
                Select Case ChronoImmobBlueStoppé
                    Case False
                        Label47.Text = "Sonomama"
                        Dim ctlFin As New Control
                        ctlFin.Name = "ctlImmobBFin"
                        EnrichitTicketFight(ctlFin)
                        ctlFin.Dispose()
                        StoppeChronoMainCourt()
                        ImmobBlueTimer.Enabled = False
                        ImmobBlueTimer.Stop()
                        ChronoImmobBlueStoppé = True
                    Case True
                        ' As on the red side, the main chrono is started by simulating a click on
                        ' it when it is not already running.
                        If Not MainTimer.Enabled Then LabChronoMAIN_MouseDown(sender, e)
                        Label47.Text = "Osaekomi"
                        Dim ctlStart As New Control
                        ctlStart.Name = "ctlImmobBStart"
                        EnrichitTicketFight(ctlStart)
                        ctlStart.Dispose()
                        ImmobBlueTimer.Enabled = True
                        ImmobBlueTimer.Start()
                        ActiveOsaeB()
                        ChronoImmobBlueStoppé = False
                        ' The red bar is hidden so only the blue bar is visible during a blue
                        ' hold.
                        LabBarFondRouge.Visible = False
                        LabBarForeRouge.Visible = False
                        LabBarFondBleu.Visible = True
                        LabBarForeBleu.Visible = True
                End Select
            ' remise à zero
            Case MouseButtons.Right
                ' Toketa for blue only turns the timer off and logs ctlImmobBFin. The chrono value
                ' and ChronoImmobBlueStoppé are left untouched.
                If ImmobBlueTimer.Enabled = True Then
                    Label47.Text = "Toketa"
                    Dim ctlToketa As New Control
                    ctlToketa.Name = "ctlImmobBFin"
                    EnrichitTicketFight(ctlToketa)
                    ctlToketa.Dispose()
                    ImmobBlueTimer.Enabled = False
                Else
                    EffaceChronoImmobBlue()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Blacks out the blue hold chrono and stops it without logging or touching the main chrono.
    ''' </summary>
    Private Sub SonoMamaBlue()

        Label47.Text = "Sonomama"
        ImmobBlueTimer.Enabled = False
        ImmobBlueTimer.Stop()
        ChronoImmobBlueStoppé = True
        LabChronoImmobBLUE.ForeColor = Color.Black
        LabChronoImmobBLUE.BackColor = Color.Black

    End Sub
    ' idem avec force: effacement si remise à zero
    Private Sub EffaceChronoImmobBlue()
        ' Unlike the red reset, this also restores Label47's colour and uses coulChronoBleuStoppé
        ' as the chrono background.
        Label47.Text = "Osaekomi"
        Label47.ForeColor = Color.PowderBlue
        ImmobBlueTimer.Enabled = False
        ImmobBlueTimer.Stop()
        ChronoImmobBlueStoppé = True
        LabChronoImmobBLUE.ForeColor = SystemColors.GrayText
        LabChronoImmobBLUE.BackColor = coulChronoBleuStoppé
        LabChronoImmobBLUE.Text = "00"
        EffaceTIMEonBlue()
        LabBarForeBleu.Width = 0
        tpBinc = 2
        LabBarFondBleu.Visible = False
        LabBarForeBleu.Visible = False
        LabValImmobB.Text = ""
        LabValImmobB.Visible = False
    End Sub
    ' Rstaure
    Private Sub Init()
        ' Puts the whole form back to its starting state: winner flags and banner, both hold
        ' chronos, bars, main chrono and both medical chronos.
        RwinF = False
        BwinF = False
        LabBannièreWinner.Visible = False
        EteintToutPart()
        EteintToutChui()
        LabChronoImmobRED.BackColor = Color.Black
        LabChronoImmobRED.ForeColor = SystemColors.GrayText
        LabChronoImmobBLUE.BackColor = Color.Black
        LabChronoImmobBLUE.ForeColor = SystemColors.GrayText
        ' All three chronos are marked stopped, so the first left click on each takes its start
        ' branch.
        ChronoMainStoppé = True ' donne une valeur neutre au départ
        ChronoImmobRougeStoppé = True
        ChronoImmobBlueStoppé = True
        LabValImmobR.Text = ""
        LabValImmobB.Text = ""
        LabValImmobR.Visible = False
        LabValImmobB.Visible = False
        LabBarFondRouge.Visible = False
        LabBarForeRouge.Visible = False
        LabBarFondBleu.Visible = False
        LabBarForeBleu.Visible = False
        ' The bar scale comes from the width of the red points label. For example, a 200-pixel
        ' label with ImmobIp = 20 gives Incrément = 10 pixels per step. The / operator divides in
        ' floating point.
        LongTotale = LabPTSRED.Width
        Incrément = LongTotale / ImmobIp

        LabBarForeBleu.Width = 0
        tpRinc = 2 ' dépasse à 1 à la seconde donc temps en bout de courbe inutile >>> pas d'animation
        tpBinc = 2

        ' chTempsCombat and chTempsMEDICAL are the starting texts the chronos count from.
        LabChronoMAIN.Text = chTempsCombat
        MainTimer.Enabled = False
        ImmobRougeTimer.Enabled = False
        LabChronoImmobRED.Text = "00"
        ImmobBlueTimer.Enabled = False
        LabChronoImmobBLUE.Text = "00"
        LabChronoMedRED.Text = chTempsMEDICAL
        LabChronoMedBLUE.Text = chTempsMEDICAL
        MedicBlueTimer.Enabled = False
        ChronoMedicBlueStoppé = True
        LabChronoMedBLUE.ForeColor = coulChronoBleuStoppé
        LabChronoMedBLUE.BackColor = coulInActifTémoinBLUE
        LabChronoMedBLUE.Text = chTempsMEDICAL


        MedicRedTimer.Enabled = False
        ChronoMedicRedStoppé = True
        LabChronoMedRED.ForeColor = coulChronoRougeStoppé
        LabChronoMedRED.BackColor = coulInActifTémoinRED
        LabChronoMedRED.Text = chTempsMEDICAL

    End Sub
    ''' <summary>
    ''' Puts back the size, font and position that Agrandit_et_place_chronoMed_R saved. It relies on
    ''' that method having run first, otherwise the Save fields hold whatever they held before.
    ''' </summary>
    Private Sub Réduit_chronoMed_R()
        LabChronoMedRED.Width = SaveChronoRedWidth
        LabChronoMedRED.Height = SaveChronoRedHeight
        LabChronoMedRED.Font = SaveChronoRedFont
        LabChronoMedRED.Left = SaveChronoRedLeft
        LabChronoMedRED.Top = SaveChronoRedTop
    End Sub
    ''' <summary>
    ''' Blue counterpart: restores the geometry saved by Agrandit_et_place_chronoMed_B.
    ''' </summary>
    Private Sub Réduit_chronoMed_B()
        LabChronoMedBLUE.Width = SaveChronoBlueWidth
        LabChronoMedBLUE.Height = SaveChronoBlueHeight
        LabChronoMedBLUE.Font = SaveChronoBlueFont
        LabChronoMedBLUE.Left = SaveChronoBlueLeft
        LabChronoMedBLUE.Top = SaveChronoBlueTop
    End Sub
    Private Sub Agrandit_et_place_chronoMed_R()
        ' met la même taille et la même police
        SaveChronoRedWidth = LabChronoMedRED.Width
        ' The geometry is saved before it is overwritten. Calling this twice without a Réduit in
        ' between would save the enlarged values. The Stoppé flag in the mouse handler keeps the
        ' two calls alternating.
        SaveChronoRedHeight = LabChronoMedRED.Height
        SaveChronoRedFont = LabChronoMedRED.Font
        SaveChronoRedLeft = LabChronoMedRED.Left
        SaveChronoRedTop = LabChronoMedRED.Top
        LabChronoMedRED.Width = LabChronoMAIN.Width
        LabChronoMedRED.Height = LabChronoMAIN.Height
        LabChronoMedRED.Font = LabChronoMAIN.Font
        LabChronoMedRED.Left = LabChronoMAIN.Left
        ' The red medical chrono is placed just above the main chrono, at the same width and font.
        LabChronoMedRED.Top = LabChronoMAIN.Top - LabChronoMedRED.Height
        LabChronoMedRED.BringToFront()

    End Sub
    Private Sub Agrandit_et_place_chronoMed_B()
        ' met la même taille et la même police
        SaveChronoBlueWidth = LabChronoMedBLUE.Width
        SaveChronoBlueHeight = LabChronoMedBLUE.Height
        SaveChronoBlueFont = LabChronoMedBLUE.Font
        SaveChronoBlueLeft = LabChronoMedBLUE.Left
        SaveChronoBlueTop = LabChronoMedBLUE.Top
        LabChronoMedBLUE.Width = LabChronoMAIN.Width
        LabChronoMedBLUE.Height = LabChronoMAIN.Height
        LabChronoMedBLUE.Font = LabChronoMAIN.Font
        LabChronoMedBLUE.Left = LabChronoMAIN.Left
        ' The blue one goes just below the main chrono, so both medical chronos can be enlarged at
        ' once without overlapping it.
        LabChronoMedBLUE.Top = LabChronoMAIN.Top + LabChronoMAIN.Height
        LabChronoMedBLUE.BringToFront()

    End Sub
    Private Sub LabChronoMedRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMedRED.MouseDown
        ' Left click toggles the medical count using ChronoMedicRedStoppé. Right click, after a
        ' Yes/No confirmation, shrinks the label and resets it.
        Select Case sender.MouseButtons
            Case MouseButtons.Left
                Select Case ChronoMedicRedStoppé ' commence au décompte
                    ' Stopping shrinks the label back first, then halts the timer. The remaining
                    ' time stays on the label, so a later start continues from it.
                    Case False : Réduit_chronoMed_R()
                        MedicRedTimer.Enabled = False
                        ChronoMedicRedStoppé = True
                        LabChronoMedRED.ForeColor = coulCOMBATRED
                        LabChronoMedRED.BackColor = coulInActifTémoinRED
                    Case True : Agrandit_et_place_chronoMed_R()
                        PictCroixMedRED.Visible = True
                        ' The time shown at start is kept in saveTempsMedR before the timer begins
                        ' changing the label.
                        saveTempsMedR = LabChronoMedRED.Text
                        MedicRedTimer.Enabled = True
                        ChronoMedicRedStoppé = False
                        LabChronoMedRED.BackColor = Color.Yellow
                        LabChronoMedRED.ForeColor = coulCOMBATRED
                End Select

            Case MouseButtons.Right

                ' The label is shrunk here whatever the current state, then reset to the full
                ' medical time.
                If MsgBox("Efface ?", vbYesNo, "Attention") = vbYes Then : Réduit_chronoMed_R()
                    Réinit_LabChronoMedRED()
                End If
        End Select

    End Sub
    ''' <summary>
    ''' The full reset also hides the cross picture that the start branch showed.
    ''' </summary>
    Private Sub Réinit_LabChronoMedRED()
        PictCroixMedRED.Visible = False
        MedicRedTimer.Enabled = False
        ChronoMedicRedStoppé = True
        LabChronoMedRED.ForeColor = coulChronoRougeStoppé
        LabChronoMedRED.BackColor = coulInActifTémoinRED
        LabChronoMedRED.Text = chTempsMEDICAL
    End Sub

    Private Sub LabChronoMedBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMedBLUE.MouseDown
        ' Same toggle and confirm-to-reset logic as the red medical chrono, using the blue timer,
        ' flag and colours.
        Select Case sender.MouseButtons
            Case MouseButtons.Left
                Select Case ChronoMedicBlueStoppé ' commence au décompte
                    Case False

                        Réduit_chronoMed_B()
                        MedicBlueTimer.Enabled = False
                        ChronoMedicBlueStoppé = True
                        LabChronoMedBLUE.ForeColor = System.Drawing.Color.PowderBlue
                        LabChronoMedBLUE.BackColor = coulInActifTémoinBLUE
                    Case True : Agrandit_et_place_chronoMed_B()
                        PictCroixMedBLUE.Visible = True
                        saveTempsMedB = LabChronoMedBLUE.Text
                        MedicBlueTimer.Enabled = True
                        ChronoMedicBlueStoppé = False
                        LabChronoMedBLUE.BackColor = Color.Yellow
                        LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
                End Select

            Case MouseButtons.Right

                ' The label is shrunk, then reset after confirmation.
                If MsgBox("Efface ?", vbYesNo, "Attention") = vbYes Then : Réduit_chronoMed_B()

                    Réinit_LabChronoMedBLUE()

                End If

        End Select
    End Sub
    Private Sub Réinit_LabChronoMedBLUE()
        PictCroixMedBLUE.Visible = False
        MedicBlueTimer.Enabled = False
        ChronoMedicBlueStoppé = True
        LabChronoMedBLUE.ForeColor = coulChronoBleuStoppé
        LabChronoMedBLUE.BackColor = coulInActifTémoinBLUE
        LabChronoMedBLUE.Text = chTempsMEDICAL
    End Sub
    ''' <summary>
    ''' The picture boxes beside the medical chronos forward their clicks. The sender changes, but
    ''' the handler reads the shared button state, so it still works.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        LabChronoMedBLUE_MouseDown(sender, e)
    End Sub
    Private Sub PictCroixMedBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictCroixMedBLUE.MouseDown
        LabChronoMedBLUE_MouseDown(sender, e)
    End Sub
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        LabChronoMedRED_MouseDown(sender, e)
    End Sub
    Private Sub PictCroixMedred_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictCroixMedRED.MouseDown
        LabChronoMedRED_MouseDown(sender, e)
    End Sub
    Private Sub LabHansokuREDdirect_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuREDdirect.MouseDown
        ' The main chrono is stopped for both the award and the undo.
        StoppeChronoMainCourt()
        FinDeStr = LabResult.Text
        ' Mid needs a start of at least 1, so an empty result is replaced by one space. A space is
        ' not in "XHMF", so the cancel branch is never taken then.
        If FinDeStr = "" Then
            FinDeStr = " "
        End If
        ' FinDeStr keeps only the last character of the result, the letter of any earlier
        ' decision.
        FinDeStr = Mid(FinDeStr, Len(FinDeStr), 1)
        Select Case sender.MouseButtons
            Case MouseButtons.Left
                sender.backcolor = coulButUtilisé
                ' And does not short-circuit, so BleuDéjàEliminé is called even when the letter
                ' test fails. When a decision letter already ends the result and blue is already
                ' out, the decision is cancelled instead of awarded. The result becomes "0X / 0"
                ' plus the old letter, and both scores become 0.
                If InStr(1, "XHMF", FinDeStr) <> 0 And BleuDéjàEliminé() Then
                    SauveAvantClear()
                    Enlève_Pts_R_Team() ' optionnel : en cas de victoire rouge concédée
                    LabResult.Text = "0X / 0" & FinDeStr
                    LabPTSRED.Text = "0"
                    LabPTSBLUE.Text = "0"
                    LabBannièreWinner.Visible = False
                    EnrichitTicketFight(sender)
                    Exit Sub
                Else
                    ' Otherwise the state is saved, and blue is given the win with at least 14
                    ' points while red drops to 0.
                    Sauve()
                    LabMaskWABLUE.Visible = True
                    LabMaskWARED.Visible = True
                    Crédite_14pts_à_B_dans_Team()
                    LabMaskWABLUE.Text = "14"
                    ' Val turns non-numeric text into 0. A higher blue score such as 16 is kept.
                    If CInt(Val(LabPTSBLUE.Text)) < 14 Then LabPTSBLUE.Text = "14"
                    LabPTSRED.Text = "0"
                    DonneVictBlue()
                    ' The result line is written only for a direct click. When LabHansokuRED or
                    ' LabBlessureRED forward here, their own name fails this test and they append
                    ' H or M themselves. With blue on 14, a direct click gives "14 / 0X".
                    If sender.name = "LabHansokuREDdirect" Then LabResult.Text = LabPTSBLUE.Text & " / " & LabPTSRED.Text & "X"
                    EnrichitTicketFight(sender)

                End If

            Case MouseButtons.Right
                ' Right click undoes the decision: the original colour comes back from Label7, the
                ' X entry is removed from the ticket, the saved state is restored and the points
                ' are checked again.
                sender.backcolor = Label7.BackColor
                EnlèveLetre_L_etTempsDanschTicketTestRetB("X")
                RestaureAprèsClear()
                ContrôlePoints()
        End Select

    End Sub
    Private Sub LabHansokubluedirect_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuBLUEdirect.MouseDown
        StoppeChronoMainCourt()
        FinDeStr = LabResult.Text
        If FinDeStr = "" Then
            FinDeStr = " "
        End If
        FinDeStr = Mid(FinDeStr, Len(FinDeStr), 1)

        Select Case sender.MouseButtons
            Case MouseButtons.Left
                sender.backcolor = coulButUtilisé
                ' Mirror of the red test: cancel when a decision letter ends the result and red is
                ' already eliminated.
                If InStr(1, "XHMF", FinDeStr) <> 0 And RougeDéjàEliminé() Then

                    SauveAvantClear() ' la vainqueur est déclaré avant effacement : donc si juste avant finale gar=de BLUE
                    Enlève_Pts_B_Team() ' optionnel
                    LabResult.Text = "0X / 0" & FinDeStr
                    LabPTSRED.Text = "0"
                    LabPTSBLUE.Text = "0"
                    LabBannièreWinner.Visible = False
                    EnrichitTicketFight(sender)
                    Exit Sub
                Else
                    ' Red gets the win with at least 14 points. Unlike the red-direct path,
                    ' LabMaskWARED's text is not set here.
                    Sauve()
                    LabMaskWARED.Visible = True
                    LabMaskWABLUE.Visible = True
                    Crédite_14pts_à_R_dans_Team()
                    If CInt(Val(LabPTSRED.Text)) < 14 Then LabPTSRED.Text = "14"
                    LabPTSBLUE.Text = "0"
                    DonneVictRed()
                    ' With red on 14, a direct click writes "14 / 0X".
                    If sender.name = "LabHansokuBLUEdirect" Then LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text & "X"
                    EnrichitTicketFight(sender)
                End If

            Case MouseButtons.Right
                sender.backcolor = Label8.BackColor
                ' The blue undo passes lower-case "x" where the red undo passes "X".
                EnlèveLetre_L_etTempsDanschTicketTestRetB("x")
                RestaureAprèsClear()
                ContrôlePoints()
        End Select
    End Sub

    Private Sub LabHansokuRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuRED.MouseDown
        ' Same last-letter extraction as the direct handlers, with a space standing in for an
        ' empty result.
        FinDeStr = LabResult.Text
        If FinDeStr = "" Then
            FinDeStr = " "
        End If
        FinDeStr = Mid(FinDeStr, Len(FinDeStr), 1)
        Select Case sender.MouseButtons
            Case MouseButtons.Left
                ' LabPTSRED is compared as text, so only exactly "14" triggers the cancel. This
                ' branch sets "0H / 0" plus the letter and exits without writing a ticket entry.
                If InStr(1, "XHMF", FinDeStr) <> 0 And LabPTSRED.Text = "14" Then
                    SauveAvantClear()
                    Enlève_Pts_R_Team() ' optionnel : en cas de victoire rouge concédée
                    LabResult.Text = "0H / 0" & FinDeStr
                    LabPTSRED.Text = "0"
                    LabPTSBLUE.Text = "0"
                    LabBannièreWinner.Visible = False
                    Exit Sub
                Else
                    ' Otherwise the direct-defeat path runs with this label as sender, so it skips
                    ' writing the result line. The H is then appended to whatever the result
                    ' holds, for example "14 / 0H".
                    LabHansokuREDdirect_MouseDown(sender, e)
                    LabResult.Text = LabResult.Text & "H"
                End If

            Case MouseButtons.Right

                sender.backcolor = Label7.BackColor
                ' Undo removes the H entry and restores the saved state, as the direct handler
                ' does for X.
                EnlèveLetre_L_etTempsDanschTicketTestRetB("H")
                RestaureAprèsClear()
                ContrôlePoints()
        End Select
    End Sub
    Private Sub LabHansokuBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuBLUE.MouseDown
        FinDeStr = LabResult.Text
        If FinDeStr = "" Then
            FinDeStr = " "
        End If
        FinDeStr = Mid(FinDeStr, Len(FinDeStr), 1)

        ' An If/Else is used here, so any state other than a plain left button, including the
        ' right button, the middle button or a combined press, takes the undo branch.
        If sender.MouseButtons = MouseButtons.Left Then
            If InStr(1, "XHMF", FinDeStr) <> 0 And LabPTSBLUE.Text = "14" Then
                SauveAvantClear()
                Enlève_Pts_B_Team()
                LabResult.Text = "0H / 0" & FinDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
                Exit Sub
            Else
                ' Delegates to the blue-direct path, which skips the result line for this sender,
                ' and then appends H.
                LabHansokubluedirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "H"
            End If

        Else

            sender.backcolor = Label8.BackColor
            ' The blue undo passes lower-case "h".
            EnlèveLetre_L_etTempsDanschTicketTestRetB("h")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub
    Private Sub LabBlessureRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabBlessureRED.MouseDown
        FinDeStr = LabResult.Text
        If FinDeStr = "" Then
            FinDeStr = " "
        End If
        FinDeStr = Mid(FinDeStr, Len(FinDeStr), 1)

        ' Any button state other than a plain left click falls through to the undo branch, as in
        ' LabHansokuBLUE.
        If sender.MouseButtons = MouseButtons.Left Then

            ' An injury cancels a standing 14-point decision in the same way, writing "0M / 0"
            ' plus the previous letter.
            If InStr(1, "XHMF", FinDeStr) <> 0 And LabPTSRED.Text = "14" Then
                SauveAvantClear()
                Enlève_Pts_R_Team() ' optionnel : en cas de victoire rouge concédée
                LabResult.Text = "0M / 0" & FinDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
                Exit Sub
            Else
                ' It reuses the red-direct path, so blue wins, and then marks the result with M
                ' instead of H.
                LabHansokuREDdirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "M"
            End If

        Else

            sender.backcolor = Label7.BackColor
            ' Undo removes the M entry and restores the saved scores.
            EnlèveLetre_L_etTempsDanschTicketTestRetB("M")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub


End Class
