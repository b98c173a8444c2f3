' Drives the clocks and indicator lamps of a two-sided (red and blue) fight form, and the mouse
' handling of its score labels. Timer callbacks keep no counter of their own: each tick reads the
' number back from its label, adjusts it and writes it again, so the label text is the clock's
' state. The immobilisation clock counts up to ImmobIp, and reaching that limit stops both itself
' and the main clock. The medical clocks count down to zero, and a flag-toggled callback makes the
' finale label blink. Mouse handlers pause, resume or reset the main clock, and the point routines
' step score labels before refreshing the result display.
#Region "Imports"

Imports System.Drawing.Printing
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Timers

#End Region

Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

#Region "Déclaration des objets"


    ''' <summary>
    ''' Tick handler for the blue immobilisation clock. It adds one to the value shown, caps it at
    ''' ImmobIp and widens the progress bar. At the cap it ends the hold and the main clock
    ''' together; at exactly ImmobWA it only shows the WA marks.
    ''' </summary>
    Private Sub OnTimedEventBlue(ByVal [source] As Object, ByVal e As ElapsedEventArgs)
        '**************************************
        '* chrono Immobilisation Bleu sécondes *
        '**************************************

        ' affichage du chrono sans contrainte
        Control.CheckForIllegalCrossThreadCalls = False


        ' The current count comes from the label text, so whatever another routine writes there
        ' (for example "00" on a reset) is where counting resumes.
        Dim ImmobTimeIMPAkTBlueInt As Integer = chMSStoSSint(LabChronoImmobBLUE.Text)

        ' The value is capped at ImmobIp so the label never shows more than the limit. With the
        ' label one below ImmobIp, this tick reaches ImmobIp and the first branch below fires.
        ImmobTimeIMPAkTBlueInt = ImmobTimeIMPAkTBlueInt + 1
        If ImmobTimeIMPAkTBlueInt > ImmobIp Then
            ImmobTimeIMPAkTBlueInt = ImmobIp
        End If
        LabChronoImmobBLUE.Text = intToIMMOBch(ImmobTimeIMPAkTBlueInt)

        ' tpBinc accumulates across ticks, so the bar width equals its starting value plus
        ' Incrément times the number of ticks since tpBinc was last set.
        tpBinc = tpBinc + Incrément
        LabBarForeBleu.Width = tpBinc

        ' Select Case takes the first matching branch, so the WA branch is reached only while the
        ' count is still below ImmobIp.
        Select Case ImmobTimeIMPAkTBlueInt

            ' The test is >= rather than =, so the end branch still fires even if the label
            ' already held the limit when the tick started.
            Case Is >= ImmobIp
                ImmobBlueTimer.Enabled = False
                ImmobBlueTimer.Stop()
                ChronoImmobBlueStoppé = True

                AfficheTIMEonBlue()

                LabValImmobB.Visible = True
                LabValImmobB.Text = "IP"
                LabValImmobB2.Visible = True
                LabValImmobB2.Text = "IP"


                ' Ending the immobilisation also stops the main fight clock and greys its digits,
                ' the same way a left click on a running main clock does.
                MainTimer.Enabled = False
                MainTimer.Stop()
                ChronoMainStoppé = True
                LabChronoMAIN.ForeColor = SystemColors.Control


            Case ImmobWA
                LabValImmobB.Visible = True
                LabValImmobB.Text = "WA"
                LabValImmobB2.Visible = True
                LabValImmobB2.Text = "WA"


        End Select

    End Sub

    ''' <summary>
    ''' Both TIME routines turn the side's Osaekomi caption into a red/yellow TIME banner and play
    ''' the end-of-immobilisation sound. The Efface routines below put back the caption and that
    ''' side's stopped colours.
    ''' </summary>
    Private Sub AfficheTIMEonRouge()
        Label46.Text = "TIME"
        Label46.BackColor = Color.Red
        Label46.ForeColor = Color.Yellow
        SonFinImmob()

    End Sub


    Private Sub AfficheTIMEonBlue()
        Label47.Text = "TIME"
        Label47.BackColor = Color.Red
        Label47.ForeColor = Color.Yellow
        SonFinImmob()
    End Sub

    Private Sub EffaceTIMEonRouge()
        Label46.Text = "Osaekomi"
        Label46.BackColor = coulChronoRougeStoppé
        Label46.ForeColor = coulCOMBATRED
    End Sub

    Private Sub EffaceTIMEonBlue()
        Label47.Text = "Osaekomi"
        Label47.BackColor = coulChronoBleuStoppé
        Label47.ForeColor = Color.PowderBlue
    End Sub


    ''' <summary>
    ''' Highlights the red immobilisation caption and clock in yellow while the hold runs. Unlike
    ''' ActiveOsaeB, it leaves the caption's text colour unchanged.
    ''' </summary>
    Private Sub ActiveOsaeR()
        Label46.BackColor = Color.Yellow
        LabChronoImmobRED.ForeColor = coulCOMBATRED
        LabChronoImmobRED.BackColor = Color.Yellow
    End Sub

    Private Sub ActiveOsaeB()
        Label47.BackColor = Color.Yellow
        Label47.ForeColor = coulCOMBATBLUE
        LabChronoImmobBLUE.ForeColor = coulCOMBATBLUE
        LabChronoImmobBLUE.BackColor = Color.Yellow
    End Sub
    ''' <summary>
    ''' Tick handler for the blue medical clock. It counts down by one second per tick, and when the
    ''' count reaches exactly 0 it stops the timer and replaces the digits with TIME.
    ''' </summary>
    Private Sub OnTimedEventMedicBlue(ByVal [source] As Object, ByVal e As ElapsedEventArgs)
        '***************************************
        '*Chrono Médical Combats sécondes *
        '***************************************

        ' affichage du chrono sans contrainte
        Control.CheckForIllegalCrossThreadCalls = False

        ' affichage de lib chrono Game
        Dim FightTempsMedicalInt As Integer = chMSStoSSint(LabChronoMedBLUE.Text)

        ' The decrement is applied to the value parsed back from the label, so the clock resumes
        ' from whatever the label currently shows.
        FightTempsMedicalInt -= 1

        LabChronoMedBLUE.Text = intSStoMSSch(FightTempsMedicalInt)

        ' fin
        Select Case FightTempsMedicalInt

            Case Is = 0
                MedicBlueTimer.Stop()
                MedicBlueTimer.Enabled = False

                LabChronoMedBLUE.Text = "TIME"

        End Select

    End Sub

    ''' <summary>
    ''' Red twin of OnTimedEventMedicBlue. It decrements the value parsed from LabChronoMedRED and
    ''' shows TIME once it hits 0.
    ''' </summary>
    Private Sub OnTimedEventMedicRed(ByVal [source] As Object, ByVal e As ElapsedEventArgs)
        '***************************************
        '*Chrono Médical Combats sécondes *
        '***************************************

        ' affichage du chrono sans contrainte
        Control.CheckForIllegalCrossThreadCalls = False

        ' affichage de lib chrono Game
        Dim FightTempsMedicalInt As Integer = chMSStoSSint(LabChronoMedRED.Text)

        FightTempsMedicalInt -= 1

        LabChronoMedRED.Text = intSStoMSSch(FightTempsMedicalInt)

        ' fin
        Select Case FightTempsMedicalInt

            Case Is = 0
                'FIN ROUGE
                MedicRedTimer.Stop()
                MedicRedTimer.Enabled = False

                LabChronoMedRED.Text = "TIME"

        End Select

    End Sub
    ''' <summary>
    ''' Each elapsed tick of the finale timer flips the finale label's colours once, so the blink
    ''' period is the timer interval.
    ''' </summary>
    Private Sub OnTexteDéfileTexteFinales(ByVal [source] As Object, ByVal e As ElapsedEventArgs)
        MoveLabFinale()
    End Sub

    ''' <summary>
    ''' VaàD holds which colour pair is showing. Each call applies one pair and flips the flag, so
    ''' successive calls alternate red-on-background with yellow-on-red.
    ''' </summary>
    Private Sub MoveLabFinale()
        Select Case VaàD
            Case False
                LabFinale.ForeColor = Color.Red
                LabFinale.BackColor = coulFond
                VaàD = True
            Case True
                LabFinale.ForeColor = Color.Yellow
                LabFinale.BackColor = Color.Red
                VaàD = False
        End Select

    End Sub


    ''' <summary>
    ''' Sets one of the three red indicator lamps (no = 1 to 3) to the active or inactive colour
    ''' according to Etat. Any other no changes nothing.
    ''' </summary>
    Private Sub EteintAllumePartRED(ByVal Etat As Boolean, ByVal no As Integer)

        Select Case Etat

            'ALLUME==============================================================
            Case Allume


                Select Case no

                    Case 1
                        LabTémoinRedIP1.BackColor = coulActifTémoinPart

                    Case 2
                        LabTémoinRedIP2.BackColor = coulActifTémoinPart

                    Case 3
                        LabTémoinRedIP3.BackColor = coulActifTémoinPart

                End Select

                'ETEINT==============================================================
            Case Eteint

                Select Case no

                    Case 1
                        LabTémoinRedIP1.BackColor = coulInActifTémoinRED

                    Case 2
                        LabTémoinRedIP2.BackColor = coulInActifTémoinRED

                    Case 3
                        LabTémoinRedIP3.BackColor = coulInActifTémoinRED

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Blue twin of EteintAllumePartRED. It uses the same active colour but the blue inactive
    ''' colour.
    ''' </summary>
    Private Sub EteintAllumePartBLUE(ByVal Etat As Boolean, ByVal no As Integer)

        Select Case Etat

            'ALLUME==============================================================
            Case Allume

                Select Case no

                    Case 1
                        LabTémoinBlueIP1.BackColor = coulActifTémoinPart

                    Case 2
                        LabTémoinBlueIP2.BackColor = coulActifTémoinPart

                    Case 3
                        LabTémoinBlueIP3.BackColor = coulActifTémoinPart

                End Select

                'ETEINT==============================================================
            Case Eteint
                Select Case no

                    Case 1
                        LabTémoinBlueIP1.BackColor = coulInActifTémoinBLUE

                    Case 2
                        LabTémoinBlueIP2.BackColor = coulInActifTémoinBLUE

                    Case 3
                        LabTémoinBlueIP3.BackColor = coulInActifTémoinBLUE

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Resets all six indicator lamps by calling the two per-side routines with Eteint for lamps 1,
    ''' 2 and 3.
    ''' </summary>
    Private Sub EteintToutPart()

        For i As Integer = 1 To 3

            EteintAllumePartRED(Eteint, i)
            EteintAllumePartBLUE(Eteint, i)

        Next
    End Sub

    ''' <summary>
    ''' Resets the four Chui lamps to the stopped-clock colours, not to the inactive colours that
    ''' EteintAllumeChuiRed and EteintAllumeChuiBlue use for Eteint.
    ''' </summary>
    Private Sub EteintToutChui()
        LabTémoinRedChui1.BackColor = coulChronoRougeStoppé
        LabTémoinRedChui2.BackColor = coulChronoRougeStoppé

        LabTémoinBlueChui1.BackColor = coulChronoBleuStoppé
        LabTémoinBlueChui2.BackColor = coulChronoBleuStoppé

    End Sub


    ''' <summary>
    ''' Lights or dims red Chui lamp 1 or 2 according to Etat. Any other no leaves both lamps
    ''' unchanged.
    ''' </summary>
    Private Sub EteintAllumeChuiRed(ByVal Etat As Boolean, ByVal no As Integer)
        Dim etatCase1 As Boolean
        Dim etatCase2 As Boolean

        Select Case no
            Case 1
                etatCase1 = Etat

                Select Case etatCase1
                    Case Allume
                        LabTémoinRedChui1.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinRedChui1.BackColor = coulInActifTémoinRED
                End Select

            Case 2
                etatCase2 = Etat
                Select Case etatCase2
                    Case Allume
                        LabTémoinRedChui2.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinRedChui2.BackColor = coulInActifTémoinRED
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Blue twin of EteintAllumeChuiRed, with coulInActifTémoinBLUE as the dimmed colour.
    ''' </summary>
    Private Sub EteintAllumeChuiBlue(ByVal Etat As Boolean, ByVal no As Integer)
        Dim etatCase1 As Boolean
        Dim etatCase2 As Boolean

        Select Case no
            Case 1
                etatCase1 = Etat
                Select Case etatCase1
                    Case Allume
                        LabTémoinBlueChui1.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinBlueChui1.BackColor = coulInActifTémoinBLUE
                End Select

            Case 2
                etatCase2 = Etat
                Select Case etatCase2
                    Case Allume
                        LabTémoinBlueChui2.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinBlueChui2.BackColor = coulInActifTémoinBLUE
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' The lamp is changed only when the sender's name differs from this label's own name. The
    ''' button is read from the sender's MouseButtons, meaning the buttons held at that moment: left
    ''' lights lamp 1 and right dims it. The other eight lamp handlers below follow the same pattern
    ''' for their own lamp.
    ''' </summary>
    Private Sub LabTémoinRedIP1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedIP1.MouseDown
        If sender.name = "LabTémoinRedIP1" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumePartRED(Allume, 1)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumePartRED(Eteint, 1)
            End Select

        End If
    End Sub

    Private Sub LabTémoinRedIP2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedIP2.MouseDown
        If sender.name = "LabTémoinRedIP2" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumePartRED(Allume, 2)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumePartRED(Eteint, 2)
            End Select

        End If
    End Sub
    Private Sub LabTémoinRedIP3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedIP3.MouseDown
        If sender.name = "LabTémoinRedIP3" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumePartRED(Allume, 3)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumePartRED(Eteint, 3)
            End Select

        End If

    End Sub

    Private Sub LabTémoinblueIP1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueIP1.MouseDown
        If sender.name = "LabTémoinBlueIP1" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumePartBLUE(Allume, 1)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumePartBLUE(Eteint, 1)
            End Select

        End If
    End Sub

    Private Sub LabTémoinblueIP2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueIP2.MouseDown
        If sender.name = "LabTémoinBlueIP2" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumePartBLUE(Allume, 2)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumePartBLUE(Eteint, 2)
            End Select

        End If
    End Sub

    Private Sub LabTémoinblueIP3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueIP3.MouseDown
        If sender.name = "LabTémoinBlueIP3" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumePartBLUE(Allume, 3)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumePartBLUE(Eteint, 3)
            End Select

        End If
    End Sub

    Private Sub LabTémoinRedChui1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedChui1.MouseDown
        If sender.name = "LabTémoinRedChui1" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumeChuiRed(Allume, 1)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumeChuiRed(Eteint, 1)
            End Select

        End If
    End Sub

    Private Sub LabTémoinRedChui2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedChui2.MouseDown
        If sender.name = "LabTémoinRedChui2" Then
        Else
            Select Case sender.MouseButtons

                Case Windows.Forms.MouseButtons.Left
                    EteintAllumeChuiRed(Allume, 2)
                Case Windows.Forms.MouseButtons.Right

                    EteintAllumeChuiRed(Eteint, 2)
            End Select

        End If
    End Sub

    Private Sub LabTémoinblueChui1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueChui1.MouseDown
        If sender.name = "LabTémoinBlueChui1" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumeChuiBlue(Allume, 1)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumeChuiBlue(Eteint, 1)
            End Select

        End If
    End Sub

    Private Sub LabTémoinblueChui2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueChui2.MouseDown
        If sender.name = "LabTémoinBlueChui2" Then
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    EteintAllumeChuiBlue(Allume, 2)
                Case Windows.Forms.MouseButtons.Right
                    EteintAllumeChuiBlue(Eteint, 2)
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Any click first stops the finale blinking and hides its label. Left click then toggles the
    ''' main clock between running and stopped, and right click stops it and restores the configured
    ''' fight duration.
    ''' </summary>
    Private Sub LabChronoMAIN_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMAIN.MouseDown
        '24_06_12
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False
        '25_06_12
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left

                ' Pausing: a sound plays for each immobilisation timer still enabled, then the
                ' main clock stops and its digits turn to the control colour.
                If ChronoMainStoppé = False Then
                    If ImmobBlueTimer.Enabled Then
                        SonoMamaBlue()
                    End If
                    If ImmobRougeTimer.Enabled Then
                        SonoMamaRed()
                    End If

                    MainTimer.Enabled = False
                    MainTimer.Stop()
                    ChronoMainStoppé = True

                    LabChronoMAIN.ForeColor = SystemColors.Control
                ElseIf ChronoMainStoppé = True Then
                    'éviter timer chrono à 0
                    If Trim(LabChronoMAIN.Text) = "0:00" Then
                        ' A clock already showing 0:00 is not restarted, so the left click leaves
                        ' it stopped.
                        Exit Sub
                    End If

                    MainTimer.Enabled = True
                    ChronoMainStoppé = False

                    LabChronoMAIN.ForeColor = Color.Yellow

                    LabChronoMAIN.BackColor = Color.Black

                    ' On resume, an immobilisation clock restarts only if its label shows
                    ' something other than "00", so only a hold already in progress continues.
                    If Trim(LabChronoImmobRED.Text) <> "00" Then
                        ImmobRougeTimer.Enabled = True
                        Label46.Text = "Osaekomi"
                        ActiveOsaeR()
                    End If

                    If Trim(LabChronoImmobBLUE.Text) <> "00" Then
                        ImmobBlueTimer.Enabled = True

                        Label47.Text = "Osaekomi"
                        ActiveOsaeB()
                    End If


                End If
            ' The right click resets only the display. Unlike réinitTimeMain, it leaves
            ' chTempsCombat unchanged.
            Case Windows.Forms.MouseButtons.Right
                MainTimer.Enabled = False
                MainTimer.Stop()
                ChronoMainStoppé = True

                LabChronoMAIN.ForeColor = SystemColors.Control
                LabChronoMAIN.BackColor = Color.Black

                LabChronoMAIN.Text = intSStoMSSch(ModOptions.FightTempsCombat)
        End Select

    End Sub


    ''' <summary>
    ''' Full reset of the main clock: it stops the timer, shows the configured duration in the
    ''' background colour and copies that text into chTempsCombat.
    ''' </summary>
    Private Sub réinitTimeMain()
        '*****************************************
        '*chrono combat sécondes et MS à 0/dos noir *
        '*****************************************
        MainTimer.Enabled = False
        MainTimer.Stop()
        ChronoMainStoppé = True

        LabChronoMAIN.ForeColor = coulFond
        LabChronoMAIN.BackColor = Color.Black

        LabChronoMAIN.Text = intSStoMSSch(ModOptions.FightTempsCombat)
        chTempsCombat = LabChronoMAIN.Text

    End Sub

    ''' <summary>
    ''' Stops and disables both medical timers, hides the medical crosses, repaints both clocks as
    ''' stopped and reloads their display and chTempsMEDICAL from ModOptions.FightTempsMédical.
    ''' </summary>
    Private Sub réinitTimeMED()
        'chronos couleur éteints
        PictCroixMedRED.Visible = False
        PictCroixMedBLUE.Visible = False
        MedicBlueTimer.Enabled = False
        MedicRedTimer.Enabled = False
        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True

        LabChronoMedRED.ForeColor = coulChronoRougeStoppé
        LabChronoMedRED.BackColor = coulInActifTémoinRED
        LabChronoMedRED.Text = intSStoMSSch(ModOptions.FightTempsMédical)
        LabChronoMedBLUE.ForeColor = coulChronoBleuStoppé
        LabChronoMedBLUE.BackColor = coulChronoBleuStoppé
        LabChronoMedBLUE.Text = intSStoMSSch(ModOptions.FightTempsMédical)

        'variables
        chTempsMEDICAL = intSStoMSSch(ModOptions.FightTempsMédical)

    End Sub


    ''' <summary>
    ''' Forwards to LabChronoMAIN_MouseDown with this label as sender. The button test there reads
    ''' the sender's MouseButtons, so this label behaves exactly like the main clock.
    ''' </summary>
    Private Sub LabelMainChronoStick_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelMainChronoStick.MouseDown
        LabChronoMAIN_MouseDown(sender, e)
    End Sub

#End Region

#Region "procédures liées aux labels des points"

    ''' <summary>
    ''' Steps the score held in a label according to the mouse buttons currently pressed, not the
    ''' event's own button. Left adds one and records it with EnrichitTicketFight; right subtracts
    ''' one and records it with RéduitTicketFight. Either way the result display is refreshed at the
    ''' end.
    ''' </summary>
    Private Sub IncrémentePoints(ByRef ctrlab As Control)
        ' Empty text is treated as zero, so a first left click on a blank label gives "1".
        If Trim(ctrlab.Text) = "" Then
            ctrlab.Text = "0"
        End If

        Select Case MouseButtons
            Case Windows.Forms.MouseButtons.Left
                Select Case Trim(ctrlab.Text)
                    ' These ranges compare strings, not numbers: "7" matches and becomes "8". Text
                    ' outside the range is cleared on a left click.
                    Case "0" To "99"
                        ctrlab.Text = Val(ctrlab.Text) + 1
                        EnrichitTicketFight(ctrlab)
                    Case Else
                        ctrlab.Text = ""
                End Select

            Case Windows.Forms.MouseButtons.Right
                Select Case Trim(ctrlab.Text)

                    Case "1" To "99"
                        ctrlab.Text = Val(ctrlab.Text) - 1
                        RéduitTicketFight(ctrlab)

                        ' contrôle les appels à 0 par bouton droit
                        If ctrlab.Text = "0" Then
                            'finesse bouton droit : 0 puis ""

                            If ctrlab.Name = "LabPTSRED" Or ctrlab.Name = "LabPTSBLUE" Then
                                ctrlab.Text = "0"
                            Else
                                ctrlab.Text = ""
                            End If

                        End If

                    Case ""

                    Case Else
                        If ctrlab.Text = "0" Then
                            If ctrlab.Name = "LabPTSRED" Or ctrlab.Name = "LabPTSBLUE" Then
                                ctrlab.Text = "0"
                            Else
                                ctrlab.Text = ""
                            End If
                        End If
                End Select

        End Select

        Call AfficheDansCaseResult()
    End Sub

    ''' <summary>
    ''' Decrements without looking at the mouse: "5" gives "4", while "0", "" or anything outside
    ''' "1".."99" gives "0". The numeric result is returned as a string.
    ''' </summary>
    Private Function DécrémentationSansContrôleBouton(ByVal ctrlabtext As String) As String
        Select Case Trim(ctrlabtext)
            Case "1" To "99"
                Return Val(ctrlabtext) - 1
            Case Else
                Return "0"
        End Select
    End Function

    ''' <summary>
    ''' Increments without looking at the mouse: "" is read by Val as 0 and gives "1". "99" sorts
    ''' after "98" as a string, so it wraps to "0".
    ''' </summary>
    Private Function IncrémentationSansContrôleBouton(ByVal ctrlabtext As String) As String
        Select Case Trim(ctrlabtext)
            Case "0" To "98", ""
                Return Val(ctrlabtext) + 1
            Case Else
                Return "0"
        End Select
    End Function

    ''' <summary>
    ''' Like the lamp handlers, this runs IncrémentePoints only when the sender's name differs from
    ''' LabPTSBLUE; a sender with that exact name exits at once.
    ''' </summary>
    Private Sub LabPTSBLUE_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabPTSBLUE.MouseDown
        If sender.name = "LabPTSBLUE" Then
            Exit Sub
        Else
            'modif V1022
            ' Appel de cette procédure par menu marque et par menu combats.
            IncrémentePoints(sender)
        End If

    End Sub

    ''' <summary>
    ''' Red twin of LabPTSBLUE_MouseDown. It exits for a sender named LabPTSRED and otherwise passes
    ''' the sender to IncrémentePoints.
    ''' </summary>
    Private Sub LabPTSRED_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabPTSRED.MouseDown
        If sender.name = "LabPTSRED" Then
            Exit Sub
        Else
            'modif V1022
            ' Appel de cette procédure par menu marque et par menu combats.
            IncrémentePoints(sender)
        End If
    End Sub
#End Region

End Class
