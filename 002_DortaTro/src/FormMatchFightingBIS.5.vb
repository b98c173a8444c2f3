Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

#Region "Minuteurs et cpt, Immob ip temps, Temps médicaux et Temps combat"

    Private Sub OnTimedEventMain(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        Dim intTemps As Integer
        Dim FinChrono As Boolean

        ' pour éviter une InvalidOperationException non gérée ( appel à partir d'un autre thread )
        CheckForIllegalCrossThreadCalls = False
        ' The remaining bout time lives only in the label text. Each tick parses it, subtracts one
        ' second and writes it back, so anything that rewrites LabChronoMAIN.Text also changes the
        ' countdown.
        intTemps = chMSStoSSint(LabChronoMAIN.Text)
        intTemps = intTemps - 1
        LabChronoMAIN.Text = intSStoMSSch(intTemps)

        ' The countdown stops only on reaching exactly zero. The resume handler refuses to restart
        ' at "0:00" for this reason.
        FinChrono = (intTemps = 0)
        If FinChrono = True Then
            MainTimer.Stop()
            MainTimer.Enabled = False
            FinChrono = True
            ' FinChrono is always True here, so this only asks whether either hold-down timer is
            ' still running. If one is, time ran out during a hold-down: that timer keeps
            ' counting, and the clock goes grey with no end sound instead of the red/yellow alarm.
            If FinChrono = (ImmobRougeTimer.Enabled Or ImmobBlueTimer.Enabled) Then
                AfficheTIMEonMainGray()
            Else
                AfficheTIMEonMain()
            End If
        End If
    End Sub

#Region "Affiche  masque RAZ  TIME à la fin du temps ( main, médical )"

    Private Sub AfficheTIMEonMain()
        LabChronoMAIN.ForeColor = Color.Red
        LabChronoMAIN.BackColor = Color.Yellow
        ' The repaint comes first so the red/yellow colours are on screen before the end sound is
        ' started.
        Refresh()
        ModInit.SonFinTemps()
    End Sub

    Private Sub AfficheTIMEonMainGray()
        LabChronoMAIN.ForeColor = Color.LimeGreen
        LabChronoMAIN.BackColor = Color.Gray
    End Sub
    Private Sub EffaceTIMEonMain()
        LabChronoMAIN.BackColor = Color.Black
        LabChronoMAIN.ForeColor = coulFond
    End Sub

#End Region

#Region "TEMPS Immobilisation"

    Private Sub OnTimedEventRouge(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        Dim intTemps As Integer

        ' pour éviter une InvalidOperationException non gérée ( appel à partir d'un autre thread )
        CheckForIllegalCrossThreadCalls = False
        intTemps = chMSStoSSint(LabChronoImmobRED.Text)

        intTemps = intTemps + 1
        ' The timer is stopped from inside its own handler, so another Elapsed may already be
        ' queued. The clamp keeps a late tick from showing more than ImmobIp.
        If intTemps > ImmobIp Then intTemps = ImmobIp
        LabChronoImmobRED.Text = intToIMMOBch(intTemps)

        ' barre immob  rouge
        tpRinc = tpRinc + Incrément
        ' The bar width follows the running total in tpRinc, not the seconds count. Any code that
        ' carries or resets a hold-down must set tpRinc along with the label text.
        LabBarForeRouge.Width = CInt(tpRinc)

        Dim val As Integer
        val = intTemps
        ' The IP case is tested first, so if ImmobWA were ever ≥ ImmobIp the WA mark would never
        ' appear.
        Select Case val
            Case Is >= ImmobIp
                ' FIN DU CHRONO IMMOBILISATION ROUGE FIN IP 15 ( ou IP 20)
                ImmobRougeTimer.Enabled = False
                ImmobRougeTimer.Stop()
                ChronoImmobRougeStoppé = True  ' flag indiquant que le chrono est stoppé
                ' Affiche à l'écran le mot time
                AfficheTIMEonRouge()
                LabValImmobR.Visible = True
                LabValImmobR.Text = "IP"
                ' A full hold-down also stops the main bout clock and hides its remaining time,
                ' whatever time was left.
                MainTimer.Enabled = False
                MainTimer.Stop()
                ChronoMainStoppé = True  ' flag indiquant que le chrono est stoppé
                LabChronoMAIN.ForeColor = coulFond  ' efface affichage temps restant main

            ' This is an exact match, and the count rises by one per tick, so WA is set once per
            ' hold-down. It stays shown until the IP case overwrites it or the value is cleared.
            Case ImmobWA
                ' fin du chrono immobilisation ROUGE ( 12 sec = WA 5 pts SONORE SPÉCIAL )
                LabValImmobR.Visible = True
                LabValImmobR.Text = "WA"
        End Select
    End Sub

    ''' <summary>
    ''' Moves a running red hold-down to blue: elapsed time, title, score mark and bar carry over,
    ''' and red is reset to "00" and stopped. The red values are read first because the red labels
    ''' are cleared before blue is filled.
    ''' </summary>
    Private Sub LabChronoImmobREDInverseBLUERED()
        'Stocker Label
        Dim coulBack As Color
        Dim coulFore As Color
        Dim srtTimer As String
        Dim strText As String
        Dim strVal As String

        coulBack = LabChronoImmobRED.BackColor
        coulFore = LabChronoImmobRED.ForeColor
        srtTimer = LabChronoImmobRED.Text
        strText = Label46.Text
        strVal = Trim(LabValImmobR.Text)
        strVal = UCase(strVal)
        ' Effacer le précèdent Immobp  = cas ou Hajime = etat après sifflet DEBUT DU COMBAT
        LabValImmobR.Text = ""
        'effacer les barres la droite
        LabBarFondRouge.Visible = False   ' barre FOND  à droite
        LabBarForeRouge.Visible = False  ' barre Fore: immo  à droite
        ' effacer le titre
        Label46.BackColor = coulInActifTémoinRED
        ' "00" is the value the resume handler treats as no hold-down in progress, so red will not
        ' restart on resume.
        LabChronoImmobRED.Text = "00"
        ImmobRougeTimer.Enabled = False
        'Le chrono cumul de temps d'immo est stoppé
        ChronoImmobRougeStoppé = True
        LabChronoImmobRED.ForeColor = SystemColors.GrayText
        LabChronoImmobRED.BackColor = Color.Black

        LabChronoImmobBLUE.BackColor = Color.Black
        LabChronoImmobBLUE.ForeColor = coulFore '  RED FORE
        LabChronoImmobBLUE.Text = srtTimer     ' redzone text
        Label47.Text = strText   ' RED ZONE String
        LabValImmobB.Text = strVal
        LabValImmobB.Visible = True
        ImmobBlueTimer.Enabled = True
        ImmobBlueTimer.Start()
        ActiveOsaeB()  ' active le titre osake à gauche ( et bleu)
        'Le chrono cumul de temps d'immo est  n'est PAS  stoppé donc enabled
        ChronoImmobBlueStoppé = False
        LabChronoImmobBLUE.ForeColor = coulCOMBATBLUE
        LabChronoImmobBLUE.BackColor = Color.Yellow
        ' barres
        tpBinc = tpRinc
        LabBarFondBleu.Visible = True
        LabBarForeBleu.Visible = True
        LabBarFondRouge.Visible = False   ' barre FOND  à droite
        LabBarFondRouge.Visible = False
    End Sub


    ''' <summary>
    ''' The mirror of LabChronoImmobREDInverseBLUERED: moves a running blue hold-down to red and
    ''' resets blue to "00".
    ''' </summary>
    Private Sub LabChronoImmobBLUEInverseBLUERED()
        'Stocker Label
        Dim coulBack As Color
        Dim coulFore As Color
        Dim srtTimer As String
        Dim strText As String
        Dim strVal As String

        coulBack = LabChronoImmobBLUE.BackColor
        coulFore = LabChronoImmobBLUE.ForeColor
        srtTimer = LabChronoImmobBLUE.Text
        strText = Label47.Text

        strVal = Trim(LabValImmobB.Text)
        strVal = UCase(strVal)
        ' Effacer le précèdent Immobp  = cas ou Hajime = etat après sifflet DEBUT DU COMBAT
        LabValImmobB.Text = ""
        'effacer les barres la droite
        LabBarFondRouge.Visible = False   ' barre FOND  à droite
        LabBarForeBleu.Visible = False  ' barre Fore: immo
        ' effacer le titre
        Label47.BackColor = coulChronoBleuStoppé
        LabChronoImmobBLUE.Text = "00"
        ImmobBlueTimer.Enabled = False
        'Le chrono cumul de temps d'immo est  stoppé
        ChronoImmobBlueStoppé = True
        LabChronoImmobBLUE.ForeColor = SystemColors.GrayText
        LabChronoImmobBLUE.BackColor = Color.Black

        LabChronoImmobRED.ForeColor = coulFore '  BLUE FORE
        LabChronoImmobRED.Text = srtTimer     ' bluezone text
        Label46.Text = strText   ' BLUE ZONE String
        LabValImmobR.Text = strVal
        LabValImmobR.Visible = True
        ImmobRougeTimer.Enabled = True
        ImmobRougeTimer.Start()
        ActiveOsaeR()
        'Le chrono cumul de temps d'immo est  n'est PAS  stoppé donc enabled
        ChronoImmobRougeStoppé = False
        LabChronoImmobRED.ForeColor = coulCOMBATRED
        LabChronoImmobRED.BackColor = Color.Yellow
        ' barres
        tpRinc = tpBinc
        LabBarFondRouge.Visible = True   ' barre FOND  à droite
        LabBarForeRouge.Visible = True  ' barre Fore: immo  à droite
        LabBarFondBleu.Visible = False
        LabBarFondBleu.Visible = False
    End Sub

    ' ====================== immob BLUE
    Private Sub OnTimedEventBlue(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        Dim intTemps As Integer
        ' pour éviter une InvalidOperationException non gérée ( appel à partir d'un autre thread )
        CheckForIllegalCrossThreadCalls = False
        intTemps = chMSStoSSint(LabChronoImmobBLUE.Text)

        intTemps = intTemps + 1
        ' Same clamp as the red handler, for a tick that arrives after the timer was stopped.
        If intTemps > ImmobIp Then intTemps = ImmobIp
        LabChronoImmobBLUE.Text = intToIMMOBch(intTemps)

        ' barre immob  bleu
        tpBinc = tpBinc + Incrément
        LabBarForeBleu.Width = CInt(tpBinc)

        Dim val As Integer
        val = intTemps
        Select Case val
            ' As for red, a full blue hold-down also stops and hides the main bout clock.
            Case Is >= ImmobIp
                ' FIN DU CHRONO IMMOBILISATION BLEU FIN IP 15 ( ou IP 20)
                ImmobBlueTimer.Enabled = False
                ImmobBlueTimer.Stop()
                ChronoImmobBlueStoppé = True  ' flag indiquant que le chrono est stoppé
                ' Affiche à l'écran le mot time
                AfficheTIMEonBlue()
                LabValImmobB.Visible = True
                LabValImmobB.Text = "IP"
                MainTimer.Enabled = False
                MainTimer.Stop()
                ChronoMainStoppé = True  ' flag indiquant que le chrono est stoppé
                LabChronoMAIN.ForeColor = coulFond  ' efface affichage temps restant main

            Case ImmobWA
                ' fin du chrono immobilisation BLEU ( 12 sec = WA 5 pts SONORE SPÉCIAL )
                LabValImmobB.Visible = True
                LabValImmobB.Text = "WA"
        End Select
    End Sub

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

#End Region

#Region "TEMPS médical"

    Private Sub OnTimedEventMedicBlue(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        Dim intTemps As Integer

        ' pour éviter une InvalidOperationException non gérée ( appel à partir d'un autre thread )
        CheckForIllegalCrossThreadCalls = False

        intTemps = chMSStoSSint(LabChronoMedBLUE.Text)
        intTemps = intTemps - 1
        LabChronoMedBLUE.Text = intSStoMSSch(intTemps)

        If intTemps = 0 Then 'fin chrono
            'Libérer le temps médical
            MedicBlueTimer.Stop()
            MedicBlueTimer.Enabled = False
            ' Replacing the final "0:00" with "TIME" leaves the label without a time value.
            ' réinitTimeMED writes one back from FightTempsMédical.
            LabChronoMedBLUE.Text = "TIME"
        End If

    End Sub

    Private Sub OnTimedEventMedicRed(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        Dim intTemps As Integer

        ' pour éviter une InvalidOperationException non gérée ( appel à partir d'un autre thread )
        CheckForIllegalCrossThreadCalls = False

        intTemps = chMSStoSSint(LabChronoMedRED.Text)
        intTemps = intTemps - 1
        LabChronoMedRED.Text = intSStoMSSch(intTemps)

        If intTemps = 0 Then 'fin chrono
            'Libérer le temps médical
            MedicRedTimer.Stop()
            MedicRedTimer.Enabled = False
            LabChronoMedRED.Text = "TIME"
        End If

    End Sub

#End Region

#End Region

#Region "Défilement TEXTE dans la gulle de droite"
    Private Sub OnTexteDéfileTexteFinales(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        ' fait défler le texte
        MoveLabFinale()
    End Sub

    ''' <summary>
    ''' This only flashes; the text does not move. Each tick flips VaàD, so the label alternates
    ''' between yellow on red and red on the background colour, a full cycle every two ticks.
    ''' </summary>
    Private Sub MoveLabFinale()
        Dim flag As Boolean
        ' alternance couleur texte
        flag = True

        Select Case VaàD
            Case flag
                LabFinale.ForeColor = Color.Yellow
                LabFinale.BackColor = Color.Red
                VaàD = False
            Case Else
                LabFinale.ForeColor = Color.Red
                LabFinale.BackColor = coulFond
                VaàD = True
        End Select

    End Sub

#End Region

#Region "Témoins ippon Part Noirs"

    ''' <summary>
    ''' Only the indicator colour changes here, and the boolIpponRED flags are left as they are. A
    ''' value of no outside 1 to 3 changes nothing.
    ''' </summary>
    Private Sub EteintAllumePartRED(ByVal Etat As Boolean, ByVal no As Integer)

        Select Case Etat  ' allumé passe à false eteint
            Case Allume
                Select Case no
                    Case 1
                        LabTémoinRedIP1.BackColor = coulActifTémoinPart
                    Case 2
                        LabTémoinRedIP2.BackColor = coulActifTémoinPart
                    Case 3
                        LabTémoinRedIP3.BackColor = coulActifTémoinPart
                End Select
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
    ''' Same rules as the red version: colour only, and no outside 1 to 3 is ignored.
    ''' </summary>
    Private Sub EteintAllumePartBLUE(ByVal Etat As Boolean, ByVal no As Integer)

        Select Case Etat
            Case Allume
                Select Case no
                    Case 1
                        LabTémoinBlueIP1.BackColor = coulActifTémoinPart
                    Case 2
                        LabTémoinBlueIP2.BackColor = coulActifTémoinPart
                    Case 3
                        LabTémoinBlueIP3.BackColor = coulActifTémoinPart
                End Select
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
    ''' The flags are cleared separately because EteintAllumePartRED/BLUE never touch them.
    ''' </summary>
    Private Sub EteintToutPart()
        For index As Integer = 1 To 3
            EteintAllumePartRED(Eteint, index)
            EteintAllumePartBLUE(Eteint, index)
        Next

        ' rempli les booleen Ippon Yuko Waza des false = eteint
        boolIpponREDpart1 = False
        boolIpponREDpart2 = False
        boolIpponREDpart3 = False

        boolIpponBLUEpart1 = False
        boolIpponBLUEpart2 = False
        boolIpponBLUEpart3 = False
    End Sub

    Private Sub EteintToutChui()
        LabTémoinRedChui1.BackColor = coulChronoRougeStoppé
        LabTémoinRedChui2.BackColor = coulChronoRougeStoppé

        LabTémoinBlueChui1.BackColor = coulChronoBleuStoppé
        LabTémoinBlueChui2.BackColor = coulChronoBleuStoppé
    End Sub

    Private Sub EteintAllumeChuiRed(ByVal Etat As Boolean, ByVal no As Integer)

        Select Case no
            Case 1
                Select Case Etat  ' allumé passe à false eteint
                    Case Allume
                        LabTémoinRedChui1.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinRedChui1.BackColor = coulInActifTémoinRED
                End Select
            Case 2
                Select Case Etat  ' allumé passe à false eteint
                    Case Allume
                        LabTémoinRedChui2.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinRedChui2.BackColor = coulInActifTémoinRED
                End Select
        End Select
    End Sub

    Private Sub EteintAllumeChuiBlue(ByVal Etat As Boolean, ByVal no As Integer)

        Select Case no
            Case 1
                Select Case Etat  ' allumé passe à false eteint
                    Case Allume
                        LabTémoinBlueChui1.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinBlueChui1.BackColor = coulInActifTémoinBLUE
                End Select
            Case 2
                Select Case Etat  ' allumé passe à false eteint
                    Case Allume
                        LabTémoinBlueChui2.BackColor = coulActifTémoinChui
                    Case Eteint
                        LabTémoinBlueChui2.BackColor = coulInActifTémoinBLUE
                End Select
        End Select
    End Sub


    Private Sub LabTémoinRedIP1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedIP1.MouseDown
        If sender.name = "LabTémoinRedIP1" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumePartRED(Allume, 1)
            Case Windows.Forms.MouseButtons.Right
                EteintAllumePartRED(Eteint, 1)
        End Select
    End Sub

    Private Sub LabTémoinRedIP2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedIP2.MouseDown
        If sender.name = "LabTémoinRedIP2" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumePartRED(Allume, 2)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumePartRED(Eteint, 2)
        End Select
    End Sub
    Private Sub LabTémoinRedIP3_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedIP3.MouseDown
        If sender.name = "LabTémoinRedIP3" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumePartRED(Allume, 3)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumePartRED(Eteint, 3)
        End Select
    End Sub

    Private Sub LabTémoinblueIP1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueIP1.MouseDown
        If sender.name = "LabTémoinBlueIP1" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumePartBLUE(Allume, 1)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumePartBLUE(Eteint, 1)
        End Select
    End Sub

    Private Sub LabTémoinblueIP2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueIP2.MouseDown
        If sender.name = "LabTémoinBlueIP2" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumePartBLUE(Allume, 2)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumePartBLUE(Eteint, 2)
        End Select
    End Sub
    Private Sub LabTémoinblueIP3_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueIP3.MouseDown
        If sender.name = "LabTémoinBlueIP3" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumePartBLUE(Allume, 3)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumePartBLUE(Eteint, 3)
        End Select
    End Sub

    Private Sub LabTémoinRedChui1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedChui1.MouseDown
        If sender.name = "LabTémoinRedChui1" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumeChuiRed(Allume, 1)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumeChuiRed(Eteint, 1)
        End Select
    End Sub
    Private Sub LabTémoinRedChui2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinRedChui2.MouseDown
        If sender.name = "LabTémoinRedChui2" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumeChuiRed(Allume, 2)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumeChuiRed(Eteint, 2)
        End Select
    End Sub


    Private Sub LabTémoinblueChui1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueChui1.MouseDown
        If sender.name = "LabTémoinBlueChui1" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumeChuiBlue(Allume, 1)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumeChuiBlue(Eteint, 1)
        End Select
    End Sub


    Private Sub LabTémoinblueChui2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabTémoinBlueChui2.MouseDown
        If sender.name = "LabTémoinBlueChui2" Then
            Exit Sub
        End If

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                EteintAllumeChuiBlue(Allume, 2)
            Case Windows.Forms.MouseButtons.Right

                EteintAllumeChuiBlue(Eteint, 2)
        End Select
    End Sub
#End Region

#Region "MAIN CHRONO"
    Private Sub LabChronoMAIN_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMAIN.MouseDown
        ' In team mode the clock ignores clicks unless the Cbtx button is lit.
        If ModInit.b_Equipe And Not Is_Bouton_Cbtx_Allumé() Then ' n'interviens pas si options equipe active et option Cbtx pas active
            Exit Sub
        End If
        ' cacher le Finale
        TexteDéfileTexteFinales.Enabled = False

        LabFinale.Visible = False
        ' MouseButtons is read late-bound through sender. It is the shared Control.MouseButtons,
        ' so it gives the buttons held at the moment of the call, whatever sender is, rather than
        ' e.Button.
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left


                Select Case ChronoMainStoppé
                    ' si ChronoMainStoppé = false title = pause 
                    ' si true = reprendre le compte par lequel
                    Case False
                        ' Any running hold-down is stopped before the main clock, so pausing the
                        ' bout also pauses the hold-down.
                        If ImmobBlueTimer.Enabled Then SonoMamaBlue() ' stoppe immobBlueTimer

                        If ImmobRougeTimer.Enabled Then SonoMamaRed()

                        ' écident le chrono principal
                        MainTimer.Enabled = False
                        MainTimer.Stop()
                        ChronoMainStoppé = True  ' flag indiquant que le chrono est stoppé
                        LabChronoMAIN.ForeColor = coulFond  ' efface affichage temps restant main

                    Case True
                        ' Without this check, a restart from 0:00 would tick to a negative value
                        ' and the zero test above would never stop it.
                        If Trim(LabChronoMAIN.Text) = "0:00" Then Exit Sub
                        MainTimer.Enabled = True
                        ChronoMainStoppé = False  ' flag indiquant que le chrono est stoppé

                        LabChronoMAIN.ForeColor = Color.Yellow
                        LabChronoMAIN.BackColor = Color.Black

                        ' Only a hold-down with elapsed time is resumed. "00" is what the swap
                        ' methods leave on the side they stop.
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


                End Select
            Case Windows.Forms.MouseButtons.Right
                ' On réinitialise le chrono principal
                MainTimer.Enabled = False
                MainTimer.Stop()
                ChronoMainStoppé = True  ' flag indiquant que le chrono est stoppé

                LabChronoMAIN.ForeColor = coulFond  ' efface affichage temps restant main
                LabChronoMAIN.BackColor = Color.Black

                LabChronoMAIN.Text = intSStoMSSch(FightTempsCombat)

        End Select

    End Sub

  
#End Region

#Region "Réinitialisation des chronos"
    ''' <summary>
    ''' Sets the clock back to FightTempsCombat, stopped. chTempsCombat keeps the same text as the
    ''' label.
    ''' </summary>
    Private Sub réinitTimeMain()
        MainTimer.Enabled = False
        MainTimer.Stop()
        ChronoMainStoppé = True  ' flag indiquant que le chrono est stoppé
        LabChronoMAIN.ForeColor = coulFond  ' efface affichage temps restant main

        LabChronoMAIN.BackColor = Color.Black

        LabChronoMAIN.Text = intSStoMSSch(FightTempsCombat)
        chTempsCombat = LabChronoMAIN.Text

    End Sub
    ''' <summary>
    ''' Same as réinitTimeMain but with a fixed 2:00. chTempsCombat follows the label.
    ''' </summary>
    Private Sub réinitTimeMain2Min()
        MainTimer.Enabled = False
        MainTimer.Stop()
        ChronoMainStoppé = True  ' flag indiquant que le chrono est stoppé

        LabChronoMAIN.ForeColor = coulFond  ' efface affichage temps restant main
        LabChronoMAIN.BackColor = Color.Black

        LabChronoMAIN.Text = "2:00"
        chTempsCombat = LabChronoMAIN.Text
    End Sub
    ''' <summary>
    ''' Stops both medical countdowns and refills them from FightTempsMédical, which also clears a
    ''' "TIME" left by an expired countdown.
    ''' </summary>
    Private Sub réinitTimeMED()
        ' réinitialise le temps médical
        'EFFACE LA CROIX SUR LE LES LABELS TIMER MÉDICAL AFFICHAGE

        PictCroixMedRED.Visible = False
        PictCroixMedBLUE.Visible = False

        MedicBlueTimer.Enabled = False  ' les deux minuteurs

        MedicRedTimer.Enabled = False
        ' MED chronos arrêt!

        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True
        LabChronoMedRED.ForeColor = coulChronoRougeStoppé
        LabChronoMedRED.BackColor = coulInActifTémoinRED

        LabChronoMedRED.Text = intSStoMSSch(FightTempsMédical)


        LabChronoMedBLUE.ForeColor = coulChronoBleuStoppé
        LabChronoMedBLUE.BackColor = coulChronoBleuStoppé

        LabChronoMedBLUE.Text = intSStoMSSch(FightTempsMédical)
        chTempsMEDICAL = intSStoMSSch(FightTempsMédical)
    End Sub


    Private Sub LabelMainChronoStick_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelMainChronoStick.MouseDown
        ' panneau fond grosse bulle contenant Texte ChronoMain
        LabChronoMAIN_MouseDown(sender, e)
    End Sub


#End Region

End Class
