' Runs the scoreboard logic for a fight between red and blue. It decides the winner and announces
' it, restores a saved score panel from a fixed-width string, and drives each side's hold and
' medical chronometers. A left click on PictFLAG runs ContrôlePoints and then ShowVainqueur, which
' maps the code from the decision function to one of the banner methods. Clicking the banner hides
' it and may offer a two-minute extension. The decision reads its numbers back from label text
' with Val, so the labels are the shared state, and RemetMiniPanelSauvé fills them from
' two-character fields, the width FormatPourSave produces. Each hold and medical chronometer pairs
' a Timer with a Boolean stopped flag that the handlers read to choose between starting and
' stopping, and Init puts all of them back to their starting state.
Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the banner for code 5 in the red combat colour on yellow. LabResult gets red points,
    ''' the literal "NBIP / ", then blue points, so "4" and "4" give "4NBIP / 4".
    ''' </summary>
    Private Sub DonneVictRedNBIP()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(162) & "  " & TabLangCur(164) '"WIN / RED  NBIP"
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text + "NBIP / " + LabPTSBLUE.Text

    End Sub
    ''' <summary>
    ''' Mirror of DonneVictRedNBIP for code 6, using the blue colour and writing the blue points
    ''' first in LabResult.
    ''' </summary>
    Private Sub DonneVictBlueNBIP()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(163) & "  " & TabLangCur(164) '"WIN / BLUE NBIP"
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text + "NBIP / " + LabPTSRED.Text

    End Sub
    ''' <summary>
    ''' Banner for code 0, drawn in the blue foreground colour. Lab2minutes is shown with it and
    ''' hidden again when the banner is clicked.
    ''' </summary>
    Private Sub DonneEgalité()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(165) 'Egalité
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text + " / " + LabPTSBLUE.Text
        Lab2minutes.Visible = True
        Lab2minutes.BringToFront()

    End Sub


    ''' <summary>
    ''' The two-minute prompt appears only when the trimmed banner text is exactly "HIKIWAKE". It
    ''' therefore depends on the language text TabLangCur(165) that DonneEgalité puts there, and any
    ''' win banner skips it.
    ''' </summary>
    Private Sub LabBannièreWinner_Click(sender As System.Object, e As System.EventArgs) Handles LabBannièreWinner.Click
        LabBannièreWinner.Visible = False
        If Trim(LabBannièreWinner.Text) = "HIKIWAKE" Then If MsgBox("2 Minutes add. ?", MsgBoxStyle.YesNo, "Info") = MsgBoxResult.Yes Then réinitTimeMain2Min()
        Lab2minutes.Visible = False
    End Sub


    Private Sub PictFLAG_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictFLAG.MouseDown
        ' Control.MouseButtons is read through the late-bound sender, so only a left press acts
        ' here.
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                ' ContrôlePoints runs first so that ShowVainqueur reads the labels as it leaves
                ' them.
                ContrôlePoints()
                ShowVainqueur()

        End Select
    End Sub
    Private Sub ShowVainqueur()
        ' A code outside 0 to 6 matches no case and leaves the banner untouched.
        Select Case WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue()
            Case 0
                DonneEgalité()
            Case 1
                DonneVictRed()
            Case 2
                DonneVictBlue()
            Case 3
                DonneVictRedNBPART()
            Case 4
                DonneVictBlueNBPART()
            Case 5
                DonneVictRedNBIP()
            Case 6
                DonneVictBlueNBIP()
        End Select

    End Sub
    ''' <summary>
    ''' The first rule that decides wins: total points, then parts won, then total ippon count over
    ''' the four ippon labels of each side, then a trailing "D" in the right or left part of
    ''' LabResult. Example: points 6 and 6, parts 2 and 2, ippons red 3 and blue 2 give 5.
    ''' </summary>
    Private Function WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue() As Integer
        Const CA = True
        Dim Value As Integer
        Dim Resultat_Red, NbIp1_red, Resultat_Blue, NbIp1_Blue As Integer

        Resultat_Red = Val(LabPTSRED.Text)
        Resultat_Blue = Val(LabPTSBLUE.Text)
        ' Val turns blank or non-numeric label text into 0, so an empty label counts as no ippon.
        NbIp1_red = Val(LabIpponREDPart1.Text) + Val(LabIpponREDPart2.Text) + Val(LabIppon2PTSREDPart3.Text) + Val(LabIppon3PTSREDPart3.Text)
        NbIp1_Blue = Val(LabIpponBLUEPart1.Text) + Val(LabIpponBLUEPart2.Text) + Val(LabIppon2PTSBLUEPart3.Text) + Val(LabIppon3PTSBLUEPart3.Text)


        ' Select Case on the constant True runs the first Case whose expression is True, so the
        ' order of the cases is the priority of the rules.
        Select Case CA
            Case Resultat_Red > Resultat_Blue
                Value = 1
            Case Resultat_Blue > Resultat_Red
                Value = 2
            Case Resultat_Blue = Resultat_Red

                Dim GauchInvers As String
                Dim DroiTInvers As String
                Dim ScorDr As String
                Dim ScorGa As String

                Select Case CA
                    Case int_Nb_PartiesRED > int_Nb_PartiesBLUE
                        Value = 3
                    Case int_Nb_PartiesBLUE > int_Nb_PartiesRED
                        Value = 4
                    Case NbIp1_red > NbIp1_Blue
                        Value = 5
                    Case NbIp1_Blue > NbIp1_red
                        Value = 6
                    Case NbIp1_red = NbIp1_Blue

                        ' LabResult's current text is split by ScoreGauche and ScoreDroite, and
                        ' only the last character of each part is kept.
                        ScorGa = ScoreGauche(LabResult.Text)
                        ScorDr = ScoreDroite(LabResult.Text)

                        ' Both parts must be non-empty here, since Mid rejects a start position of
                        ' 0.
                        DroiTInvers = Mid(ScorDr, Len(ScorDr), 1)
                        GauchInvers = Mid(ScorGa, Len(ScorGa), 1)

                        ' "D" is compared with the right part first, so if both parts end in "D",
                        ' red (1) wins; if neither does, the result is 0.
                        Select Case "D"
                            Case DroiTInvers
                                Value = 1
                            Case GauchInvers
                                Value = 2
                            Case Else
                                Value = 0
                        End Select

                    Case Else
                End Select
            Case Else
        End Select
        Return Value
    End Function
    ''' <summary>
    ''' Counts the parts, 0 to 3, in which red has an ippon above zero. Part 3 counts if either its
    ''' 2-point or its 3-point label is above zero. Example: part 1 "01", part 2 "00", part 3 "00"
    ''' and "02" give 2.
    ''' </summary>
    Private Function int_Nb_PartiesRED() As Integer
        Dim Un = 0
        Dim Deux = 0
        Dim Trois = 0
        Select Case True
            Case Val(LabIpponREDPart1.Text) > 0
                Un = 1
            Case Else
        End Select
        Select Case True
            Case Val(LabIpponREDPart2.Text) > 0
                Deux = 1
            Case Else
        End Select
        Select Case True
            Case Val(LabIppon2PTSREDPart3.Text) > 0 Or Val(LabIppon3PTSREDPart3.Text) > 0
                Trois = 1
            Case Else
        End Select
        Return Un + Deux + Trois
    End Function


    ''' <summary>
    ''' Same count for blue, read from the blue labels.
    ''' </summary>
    Private Function int_Nb_PartiesBLUE() As Integer
        Dim Un = 0
        Dim Deux = 0
        Dim Trois = 0
        Select Case True
            Case Val(LabIpponBLUEPart1.Text) > 0
                Un = 1
            Case Else
        End Select
        Select Case True
            Case Val(LabIpponBLUEPart2.Text) > 0
                Deux = 1
            Case Else
        End Select

        Select Case True
            Case Val(LabIppon2PTSBLUEPart3.Text) > 0 Or Val(LabIppon3PTSBLUEPart3.Text) > 0
                Trois = 1
            Case Else
        End Select
        Return Un + Deux + Trois

    End Function
    ''' <summary>
    ''' Returns "50 / 0" when ch2incluDansCH1 answers True for "FI" and the left part of LabResult;
    ''' otherwise chRes is returned unchanged.
    ''' </summary>
    Private Function ResultPoule(ByVal chRes As String) As String
        Dim Gauch As String
        Dim Droi As String
        Gauch = ScoreGauche(LabResult.Text)
        Droi = ScoreDroite(LabResult.Text)
        Const Ca As Boolean = True
        Select Case Ca
            Case ch2incluDansCH1("FI", Gauch)
                Return "50 / 0"
            Case Else
                Return chRes
        End Select
    End Function
    ''' <summary>
    ''' Reloads the panel from one saved string. A pool table (TypTabDePoules) uses gTab(1601);
    ''' otherwise gTab(1600 + NumMatch) is used, so match 3 reads gTab(1603).
    ''' </summary>
    Private Sub RemetMiniPanelSauvé()
        Dim chTTCh As String
        If Moduletestparam.TypTabDePoules Then
            chTTCh = gTab(1601)
        Else
            chTTCh = gTab(1600 + NumMatch)
        End If

        ' Characters 1 to 60 are thirty two-character fields in fixed order: points, ippons of
        ' parts 1 and 2, part-3 ippons by 2 and 3 points, WA per part, WA masks, shido, then chui,
        ' with red before blue in each pair. Mid returns "" past the end, so a short record leaves
        ' the later labels blank.
        LabPTSRED.Text = Mid(chTTCh, 1, 2)
        LabPTSBLUE.Text = Mid(chTTCh, 3, 2)
        LabIpponREDPart1.Text = Mid(chTTCh, 5, 2)
        LabIpponBLUEPart1.Text = Mid(chTTCh, 7, 2)
        LabIpponREDPart2.Text = Mid(chTTCh, 9, 2)
        LabIpponBLUEPart2.Text = Mid(chTTCh, 11, 2)
        LabIppon2PTSREDPart3.Text = Mid(chTTCh, 13, 2)
        LabIppon2PTSBLUEPart3.Text = Mid(chTTCh, 15, 2)
        LabIppon3PTSREDPart3.Text = Mid(chTTCh, 17, 2)
        LabIppon3PTSBLUEPart3.Text = Mid(chTTCh, 19, 2)
        LabWAREDPart1.Text = Mid(chTTCh, 21, 2)
        LabWABLUEPart1.Text = Mid(chTTCh, 23, 2)
        LabWAREDPart2.Text = Mid(chTTCh, 25, 2)
        LabWABLUEPart2.Text = Mid(chTTCh, 27, 2)
        LabWAREDPart3.Text = Mid(chTTCh, 29, 2)
        LabWABLUEPart3.Text = Mid(chTTCh, 31, 2)
        LabMaskWARED.Text = Mid(chTTCh, 33, 2)
        LabMaskWABLUE.Text = Mid(chTTCh, 35, 2)
        LabShidoREDPart1.Text = Mid(chTTCh, 37, 2)
        LabShidoBLUEPart1.Text = Mid(chTTCh, 39, 2)
        LabShidoREDPart2.Text = Mid(chTTCh, 41, 2)
        LabShidoBLUEPart2.Text = Mid(chTTCh, 43, 2)
        LabShidoREDPart3.Text = Mid(chTTCh, 45, 2)
        LabShidoBLUEPart3.Text = Mid(chTTCh, 47, 2)
        LabChuiREDPart1.Text = Mid(chTTCh, 49, 2)
        LabChuiBLUEPart1.Text = Mid(chTTCh, 51, 2)
        LabChuiREDPart2.Text = Mid(chTTCh, 53, 2)
        LabChuiBLUEPart2.Text = Mid(chTTCh, 55, 2)
        LabChuiREDPart3.Text = Mid(chTTCh, 57, 2)
        LabChuiBLUEPart3.Text = Mid(chTTCh, 59, 2)
        Dim RetouchR As String

        ' Characters 61 and 62 equal to "LT" hide the red WA mask; anything else, blank included,
        ' shows it. The blue mask is not touched here.
        RetouchR = Mid(chTTCh, 61, 2)
        If RetouchR = "LT" Then
            LabMaskWARED.Visible = False
        Else
            LabMaskWARED.Visible = True
        End If

        ' Characters 63 to 72 hold the result text, ten characters wide.
        LabResult.Text = Mid(chTTCh, 63, 10)

        ' Fewer than 3 characters from position 73 on means no saved time, so the chrono takes
        ' FightTempsCombat. Otherwise the time comes from characters 74 to 77, skipping 73.
        If Len(Mid(chTTCh, 73)) < 3 Then
            LabChronoMAIN.Text = intSStoMSSch(FightTempsCombat)
        Else
            LabChronoMAIN.Text = Mid(chTTCh, 74, 4)
        End If
        ' Everything after the first "$" goes to chTicketTestRetB, which is emptied when there is
        ' no "$".
        If InStr(chTTCh, "$") <> 0 Then chTicketTestRetB = Mid(chTTCh, InStr(chTTCh, "$") + 1) Else chTicketTestRetB = ""

        ' Blank points fields are shown as "0".
        If LabPTSRED.Text = "" Then LabPTSRED.Text = "0"
        If LabPTSBLUE.Text = "" Then LabPTSBLUE.Text = "0"

    End Sub
    ''' <summary>
    ''' Right-aligns the trimmed LabResult text in a field of CA = 11 characters, so "3 / 1" gets 6
    ''' leading spaces. Text longer than 11 characters makes the space count negative, which Space$
    ''' rejects with an error.
    ''' </summary>
    Private Function FormateSaveResultsà10cars() As String
        Dim l As Integer
        Dim Ch As String
        Dim ChTemp As String
        Dim LTemp As Integer
        Const CA As Integer = 11

        Ch = Trim(LabResult.Text)
        ChTemp = Ch
        LTemp = Len(ChTemp)
        l = CA - LTemp
        Dim x = Space$(l) + Ch
        Return x

    End Function

    ''' <summary>
    ''' Fits a value to exactly two characters after trimming. "" gives two spaces, "7" gives " 7",
    ''' "12" stays as it is, and longer text keeps its last two characters, so "123" gives "23".
    ''' </summary>
    Private Function FormatPourSave(ByVal ch As String) As String
        Dim Cety As String
        Dim l As Integer
        Cety = Trim(ch)
        l = Len(Cety)
        Const CA = True
        Select Case CA
            Case l = 0
                Return "  "
            Case l = 1
                Return " " & Cety
            Case l = 2
                Return Cety
            Case l > 2
                Return Mid(Cety, Len(Cety) - 1, 2)
            Case Else
                Return ch
        End Select
    End Function

    ''' <summary>
    ''' Drives the red hold chrono only while no blue hold is counting. If ImmobBlueTimer runs or
    ''' LabChronoImmobBLUE is not "00", the click instead calls LabChronoImmobBLUEInverseBLUERED,
    ''' unless the blue chrono shows "15".
    ''' </summary>
    Private Sub Label36_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label36.MouseDown
        Const Ca = True
        Const Cb = False
        Select Case ImmobBlueTimer.Enabled Or (LabChronoImmobBLUE.Text <> "00")
            Case Ca
                Select Case LabChronoImmobBLUE.Text = "15"
                    Case Ca
                    Case Cb
                        LabChronoImmobBLUEInverseBLUERED()
                End Select
            Case Cb
                ' A left click acts on ChronoImmobRougeStoppé. False means a running hold, which
                ' is paused as "Sonomama"; True starts a new hold as "Osaekomi".
                Select Case sender.MouseButtons
                    Case Windows.Forms.MouseButtons.Left
                        Select Case ChronoImmobRougeStoppé
                            Case Cb
                                Label46.Text = "Sonomama"

                                ' A throwaway Control carries only the event name passed to
                                ' EnrichitTicketFight and is disposed straight after the call.
                                Dim Ex2 As New Control
                                Ex2.Name = "ctlImmobRFin"

                                EnrichitTicketFight(Ex2)
                                Ex2.Dispose()

                                ' Pausing the hold also calls StoppeChronoMainCourt before the red
                                ' timer is stopped.
                                StoppeChronoMainCourt()
                                ImmobRougeTimer.Enabled = Cb
                                ImmobRougeTimer.Stop()
                                ChronoImmobRougeStoppé = Ca
                            Case Ca
                                ' When MainTimer is off, the click goes to LabChronoMAIN_MouseDown
                                ' first, so the main chrono handler runs before the hold starts.
                                Select Case MainTimer.Enabled
                                    Case Ca
                                    Case Cb
                                        LabChronoMAIN_MouseDown(sender, e)

                                End Select
                                Label46.Text = "Osaekomi"

                                Dim Ex As New Control
                                Ex.Name = "ctlImmobRStart"

                                EnrichitTicketFight(Ex)
                                Ex.Dispose()

                                ImmobRougeTimer.Enabled = Ca
                                ImmobRougeTimer.Start()
                                ' ActiveOsaeR runs after the red timer is started, and the red bar
                                ' pair is then made visible.
                                ActiveOsaeR()
                                ChronoImmobRougeStoppé = Cb
                                LabBarFondRouge.Visible = Ca
                                LabBarForeRouge.Visible = Ca
                        End Select
                    Case Windows.Forms.MouseButtons.Right
                        ' On a right click, a running red hold ends as "Toketa" with only the
                        ' timer disabled; ChronoImmobRougeStoppé and the chrono text keep their
                        ' values. A hold that is not running is fully cleared by
                        ' EffaceChronoImmobRouge.
                        Select Case ImmobRougeTimer.Enabled
                            Case Ca
                                Label46.Text = "Toketa"
                                Dim Ex As New Control
                                Ex.Name = "ctlImmobRFin"
                                EnrichitTicketFight(Ex)
                                Ex.Dispose()
                                ImmobRougeTimer.Enabled = Cb
                            Case Cb
                                EffaceChronoImmobRouge()
                        End Select
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Pauses the red hold without clearing it: black on black hides the digits while the value
    ''' stays in the label.
    ''' </summary>
    Private Sub SonoMamaRed()
        Label46.Text = "Sonomama"
        ImmobRougeTimer.Enabled = False
        ImmobRougeTimer.Stop()
        ChronoImmobRougeStoppé = True
        LabChronoImmobRED.ForeColor = Color.Black
        LabChronoImmobRED.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' Full red reset: "Osaekomi" text, timer off, chrono "00" in grey, and EffaceTIMEonRouge
    ''' called. The foreground bar gets the background bar's full width, tpRinc returns to 2, and
    ''' the bars and both value labels are hidden and emptied.
    ''' </summary>
    Private Sub EffaceChronoImmobRouge()
        Label46.Text = "Osaekomi"
        ImmobRougeTimer.Enabled = False
        ImmobRougeTimer.Stop()
        ChronoImmobRougeStoppé = True
        LabChronoImmobRED.ForeColor = SystemColors.GrayText
        LabChronoImmobRED.BackColor = Color.Black
        LabChronoImmobRED.Text = "00"

        EffaceTIMEonRouge()

        LabBarForeRouge.Width = LabBarFondRouge.Width
        tpRinc = 2

        LabBarFondRouge.Visible = False
        LabBarForeRouge.Visible = False

        LabValImmobR.Text = ""
        LabValImmobR.Visible = False

        LabValImmobR2.Text = ""
        LabValImmobR2.Visible = False
    End Sub
    ''' <summary>
    ''' Mirror of Label36_MouseDown. Label38 drives the blue hold, is guarded by ImmobRougeTimer and
    ''' the red hold chrono, and sends ctlImmobBStart and ctlImmobBFin names to EnrichitTicketFight.
    ''' </summary>
    Private Sub Label38_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label38.MouseDown
        Const Ca = True
        Const Cb = False
        Select Case ImmobRougeTimer.Enabled Or (LabChronoImmobRED.Text <> "00")
            Case Ca
                Select Case LabChronoImmobRED.Text = "15"
                    Case Ca
                    Case Cb
                        LabChronoImmobREDInverseBLUERED()
                End Select
            Case Cb
                Select Case sender.MouseButtons
                    Case Windows.Forms.MouseButtons.Left
                        Select Case ChronoImmobBlueStoppé
                            Case Cb
                                Label47.Text = "Sonomama"
                                Dim Ex2 As New Control
                                Ex2.Name = "ctlImmobBFin"
                                EnrichitTicketFight(Ex2)
                                Ex2.Dispose()
                                StoppeChronoMainCourt()
                                ImmobBlueTimer.Enabled = Cb
                                ImmobBlueTimer.Stop()
                                ChronoImmobBlueStoppé = Ca
                            Case Ca
                                Select Case MainTimer.Enabled
                                    Case Ca
                                    Case Cb
                                        LabChronoMAIN_MouseDown(sender, e)
                                End Select
                                Label47.Text = "Osaekomi"
                                Dim Ex As New Control
                                Ex.Name = "ctlImmobBStart"
                                EnrichitTicketFight(Ex)
                                Ex.Dispose()

                                ImmobBlueTimer.Enabled = Ca
                                ImmobBlueTimer.Start()
                                ActiveOsaeB()
                                ChronoImmobBlueStoppé = Cb
                                LabBarFondBleu.Visible = Ca
                                LabBarForeBleu.Visible = Ca
                        End Select
                    Case Windows.Forms.MouseButtons.Right
                        ' Same right-click rule as for red: "Toketa" disables only ImmobBlueTimer,
                        ' and ChronoImmobBlueStoppé keeps its value.
                        Select Case ImmobBlueTimer.Enabled
                            Case Ca
                                Label47.Text = "Toketa"
                                Dim Ex As New Control
                                Ex.Name = "ctlImmobBFin"
                                EnrichitTicketFight(Ex)
                                Ex.Dispose()
                                ImmobBlueTimer.Enabled = Cb
                            Case Cb
                                EffaceChronoImmobBlue()
                        End Select
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Blue counterpart of SonoMamaRed, hiding the blue digits black on black.
    ''' </summary>
    Private Sub SonoMamaBlue()
        Label47.Text = "Sonomama"
        ImmobBlueTimer.Enabled = False
        ImmobBlueTimer.Stop()
        ChronoImmobBlueStoppé = True
        LabChronoImmobBLUE.ForeColor = Color.Black
        LabChronoImmobBLUE.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Blue reset. It also recolours Label47, sets the chrono background to coulChronoBleuStoppé,
    ''' and sets the foreground bar width to 0.
    ''' </summary>
    Private Sub EffaceChronoImmobBlue()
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

        LabValImmobB2.Text = ""
        LabValImmobB2.Visible = False
    End Sub

    ''' <summary>
    ''' Returns the fight display to its start. The banner is hidden, the part and chui indicators
    ''' are switched off, and the main, hold and medical stopped flags are set to True. The timers
    ''' are disabled, the hold chronos show "00", the medical chronos show chTempsMEDICAL, and the
    ''' main chrono shows chTempsCombat.
    ''' </summary>
    Private Sub Init()
        RwinF = False
        BwinF = False

        LabBannièreWinner.Visible = False

        EteintToutPart()
        EteintToutChui()

        LabChronoImmobRED.BackColor = Color.Black
        LabChronoImmobRED.ForeColor = SystemColors.GrayText

        LabChronoImmobBLUE.BackColor = Color.Black
        LabChronoImmobBLUE.ForeColor = SystemColors.GrayText

        ChronoMainStoppé = True
        ChronoImmobRougeStoppé = True
        ChronoImmobBlueStoppé = True

        LabValImmobR.Text = ""
        LabValImmobB.Text = ""

        LabValImmobR2.Text = ""
        LabValImmobB2.Text = ""
        LabValImmobR2.Visible = False
        LabValImmobB2.Visible = False

        LabValImmobR2.Visible = False
        LabValImmobB2.Visible = False
        LabValImmobR.Visible = False
        LabValImmobB.Visible = False

        LabBarFondRouge.Visible = False
        LabBarForeRouge.Visible = False
        LabBarFondBleu.Visible = False
        LabBarForeBleu.Visible = False
        ' The bar step is the red background bar width divided by ImmobIp, so a width of 300 and
        ' ImmobIp 20 give Incrément 15.
        LongTotale = LabBarFondRouge.Width
        Incrément = LongTotale / ImmobIp

        LabBarForeBleu.Width = 0
        tpRinc = 2
        tpBinc = 2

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
    ''' A left click toggles the red medical chrono. Starting saves the shown time in saveTempsMedR
    ''' and turns it yellow; stopping keeps the shown time. A right click stops it and resets it to
    ''' chTempsMEDICAL.
    ''' </summary>
    Private Sub LabChronoMedRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMedRED.MouseDown
        Const Ca = True
        Const Cb = False
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                Select Case ChronoMedicRedStoppé
                    Case Ca
                        saveTempsMedR = (LabChronoMedRED.Text)
                        MedicRedTimer.Enabled = Ca
                        ChronoMedicRedStoppé = Cb
                        LabChronoMedRED.BackColor = Color.Yellow
                        LabChronoMedRED.ForeColor = coulCOMBATRED
                    Case Cb
                        MedicRedTimer.Enabled = Cb
                        ChronoMedicRedStoppé = Ca
                        LabChronoMedRED.ForeColor = coulCOMBATRED
                        LabChronoMedRED.BackColor = coulInActifTémoinRED
                End Select
            Case Windows.Forms.MouseButtons.Right
                MedicRedTimer.Enabled = Cb
                ChronoMedicRedStoppé = Ca
                LabChronoMedRED.ForeColor = coulChronoRougeStoppé
                LabChronoMedRED.BackColor = coulInActifTémoinRED
                LabChronoMedRED.Text = chTempsMEDICAL
        End Select
    End Sub

    ''' <summary>
    ''' Blue medical chrono, same rules with saveTempsMedB and the blue colours.
    ''' </summary>
    Private Sub LabChronoMedBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMedBLUE.MouseDown
        Const Ca = True
        Const Cb = False
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                Select Case ChronoMedicBlueStoppé
                    Case Ca
                        saveTempsMedB = (LabChronoMedBLUE.Text)
                        MedicBlueTimer.Enabled = Ca
                        ChronoMedicBlueStoppé = Cb
                        LabChronoMedBLUE.BackColor = Color.Yellow
                        LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
                    Case Cb
                        MedicBlueTimer.Enabled = Cb
                        ChronoMedicBlueStoppé = Ca
                        LabChronoMedBLUE.ForeColor = Color.PowderBlue
                        LabChronoMedBLUE.BackColor = coulInActifTémoinBLUE
                End Select
            Case Windows.Forms.MouseButtons.Right
                MedicBlueTimer.Enabled = Cb
                ChronoMedicBlueStoppé = Ca
                LabChronoMedBLUE.ForeColor = coulChronoBleuStoppé
                LabChronoMedBLUE.BackColor = coulInActifTémoinBLUE
                LabChronoMedBLUE.Text = chTempsMEDICAL
        End Select
    End Sub

    ''' <summary>
    ''' Forwards its own sender. The handler reads MouseButtons through it, and that is a shared
    ''' Control property, so the pressed button still comes through.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        LabChronoMedBLUE_MouseDown(sender, e)
    End Sub

    Private Sub PictCroixMedBLUE_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictCroixMedBLUE.MouseDown

        LabChronoMedBLUE_MouseDown(sender, e)
    End Sub

    Private Sub PictureBox3_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown

        LabChronoMedRED_MouseDown(sender, e)
    End Sub

    Private Sub PictCroixMedred_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictCroixMedRED.MouseDown

        LabChronoMedRED_MouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' True when any of the three blue labels, direct Hansoku, Hansoku or Blessure, currently has
    ''' the back colour coulButUtilisé.
    ''' </summary>
    Private Function BleuDéjàEliminé() As Boolean
        Select Case coulButUtilisé
            Case LabHansokuBLUEdirect.BackColor, LabHansokuBLUE.BackColor, LabBlessureBLUE.BackColor
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Red mirror of BleuDéjàEliminé, checking the three red labels.
    ''' </summary>
    Private Function RougeDéjàEliminé() As Boolean
        Select Case coulButUtilisé
            Case LabHansokuREDdirect.BackColor, LabHansokuRED.BackColor, LabBlessureRED.BackColor
                Return True
            Case Else
                Return False
        End Select
    End Function

End Class
