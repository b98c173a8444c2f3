' Decides and displays the outcome of a fight on this form, with the label texts as the only score
' store. WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue reads the point, part
' and ippon labels and returns a code from 0 to 6. ShowVainqueur maps that code to one of the
' Donne routines, which paint the yellow banner and write LabResult, mostly with the winner's
' score first. The team panel Tag and its tooltip are then patched with a result letter.
' RemetMiniPanelSauvé reloads a match from a fixed-width string in gTab, and FormatPourSave fits a
' value to the two-character width of those fields.
Imports DortaTro.ModOptions
Imports DortaTro.ModInit
Imports DortaTro.DelegCS
Imports DortaTro.ModLangages
Imports Microsoft.VisualBasic.PowerPacks


Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes this match's points, read from LabPTSRED and LabPTSBLUE, back out of both running
    ''' totals. Val turns blank text into 0, so an empty label subtracts nothing. Example: a total
    ''' of 20 with 7 match points becomes 13.
    ''' </summary>
    Private Sub Enlève_Pts_R_et_B()

        Lab_nb_PTS_R.Text = CStr(Val(Lab_nb_PTS_R.Text) - Val(LabPTSRED.Text))
        Lab_nb_PTS_B.Text = CStr(Val(Lab_nb_PTS_B.Text) - Val(LabPTSBLUE.Text))

    End Sub
    ''' <summary>
    ''' Same subtraction as Enlève_Pts_R_et_B but for Red's total only; Enlève_Pts_B_Team below does
    ''' the same for Blue.
    ''' </summary>
    Private Sub Enlève_Pts_R_Team()

        Lab_nb_PTS_R.Text = CStr(Val(Lab_nb_PTS_R.Text) - Val(LabPTSRED.Text))

    End Sub
    Private Sub Enlève_Pts_B_Team()

        Lab_nb_PTS_B.Text = CStr(Val(Lab_nb_PTS_B.Text) - Val(LabPTSBLUE.Text))

    End Sub
    ''' <summary>
    ''' Replaces Blue's share of the total for this match with 14 unless Blue already has more than
    ''' 14, and always removes Red's share. Example: a Blue total of 30 with 5 match points becomes
    ''' 30 - 5 + 14 = 39; with 20 match points it stays 30. At exactly 14 the two steps cancel.
    ''' </summary>
    Private Sub Crédite_14pts_à_B_dans_Team()
        'On crédite à Blue un total de 14 pts s il n avait pas déjà que ca en cas de double forfait

        If Val(LabPTSBLUE.Text) > 14 Then
        Else

            ' The old match points are removed before the flat 14 is added, so the match counts as
            ' exactly 14 in the total.
            Lab_nb_PTS_B.Text = CStr(Val(Lab_nb_PTS_B.Text) - Val(LabPTSBLUE.Text))
            Lab_nb_PTS_B.Text = CStr(Val(Lab_nb_PTS_B.Text) + 14)

        End If

        Lab_nb_PTS_R.Text = CStr(Val(Lab_nb_PTS_R.Text) - Val(LabPTSRED.Text))

    End Sub
    ''' <summary>
    ''' Red win banner: yellow background, Red's colour for the text, and a caption built from
    ''' language entries 56 and 162. LabResult puts Red's points first.
    ''' </summary>
    Private Sub DonneVictRed()

        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(162)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text

    End Sub
    ''' <summary>
    ''' Mirror of DonneVictRed using Blue's colour and entry 163, so LabResult again starts with the
    ''' winner's points.
    ''' </summary>
    Private Sub DonneVictBlue()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(163)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & " / " & LabPTSRED.Text

    End Sub
    Private Sub DonneFullRed()
        Dim chTempsResteArret As String
        ' The gap between FightTempsCombat and the displayed chrono is computed before the chrono
        ' stops. It is converted to seconds and back to text, then shown in the banner.
        chTempsResteArret = intSStoMSSch(FightTempsCombat - chMSStoSSint(LabChronoMAIN.Text))
        StoppeChronoMain()
        If CInt(Val(LabPTSRED.Text)) <= 50 Then LabPTSRED.Text = FullIpponText  'pour que le panel Team ne trop long, on met juste FI ramplacant 4 à 7 lettres
        ' The loser is forced to 0, so LabResult reads the winner's score, then FI, then / 0.
        ' ResultPoule later looks for that FI.
        Me.LabPTSBLUE.Text = "0"
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATRED
        LabBannièreWinner.Text = "FULL IPPON " + TabLangCur(162) + "  " + chTempsResteArret
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & "FI / " & LabPTSBLUE.Text
        ' Refresh repaints the form at once, so the banner is on screen before SonFinTemps runs.
        Me.Refresh()
        SonFinTemps()

    End Sub

    ''' <summary>
    ''' Mirror of DonneFullRed for Blue: Red is zeroed and Blue's score leads LabResult.
    ''' </summary>
    Private Sub DonneFullBlue()
        Dim chTempsResteArret As String
        chTempsResteArret = intSStoMSSch(FightTempsCombat - chMSStoSSint(LabChronoMAIN.Text))
        StoppeChronoMain()

        LabPTSRED.Text = "0"
        If CInt(Val(LabPTSBLUE.Text)) <= 50 Then LabPTSBLUE.Text = FullIpponText  'pour que le panel Team ne trop long, on met juste FI ramplacant 4 à 7 lettres
        LabPTSRED.Text = "0"
        If CInt(Val(LabPTSBLUE.Text)) <= 50 Then LabPTSBLUE.Text = FullIpponText  'pour que le panel Team ne trop long, on met juste FI ramplacant 4 à 7 lettres
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATBLUE
        LabBannièreWinner.Text = "FULL IPPON " + TabLangCur(163) + "  " + chTempsResteArret
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & "FI / " & LabPTSRED.Text
        Me.Refresh()
        SonFinTemps()

    End Sub
    ''' <summary>
    ''' Stops the main fight timer and sets ChronoMainStoppé. Before that, each immobilisation timer
    ''' that is still running gets its side's SonoMama call. The chrono text is then recoloured with
    ''' coulFond.
    ''' </summary>
    Private Sub StoppeChronoMain()
        If ImmobBlueTimer.Enabled Then SonoMamaBlue()
        If ImmobRougeTimer.Enabled Then SonoMamaRed()

        MainTimer.Enabled = False
        MainTimer.Stop()
        ChronoMainStoppé = True
        LabChronoMAIN.ForeColor = coulFond

    End Sub

    ''' <summary>
    ''' Banner for a points tie settled on parts: the caption adds language entry 131, and LabResult
    ''' tags the winner's score with NPAR.
    ''' </summary>
    Private Sub DonneVictRedNBPART()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(162) + "  " + TabLangCur(131)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & "NPAR / " & LabPTSBLUE.Text

    End Sub
    Private Sub DonneVictBlueNBPART()

        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(163) + "  " + TabLangCur(131)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & "NPAR / " & LabPTSRED.Text

    End Sub
    ''' <summary>
    ''' Banner variant with a literal +PTS suffix and an NBPTS tag. It is not among the routines
    ''' ShowVainqueur calls.
    ''' </summary>
    Private Sub DonneVictRedNBPTS()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(162) + "  +PTS"
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & "NBPTS / " & LabPTSBLUE.Text

    End Sub
    Private Sub DonneVictBlueNBPTS()

        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(163) + "  +PTS"

        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & "NBPTS / " & LabPTSRED.Text

    End Sub
    ''' <summary>
    ''' Banner for a tie settled on summed ippons: the caption adds entry 164, and LabResult tags
    ''' the winner's score with NBIP.
    ''' </summary>
    Private Sub DonneVictRedNBIP()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(162) + "  " + TabLangCur(164)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & "NBIP / " & LabPTSBLUE.Text

    End Sub
    Private Sub DonneVictBlueNBIP()

        LabBannièreWinner.BackColor = Color.Yellow

        LabBannièreWinner.ForeColor = CoulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) + " " + TabLangCur(163) + "  " + TabLangCur(164)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & "NBIP / " & LabPTSRED.Text

    End Sub
    ''' <summary>
    ''' Draw: the caption is entry 165, LabResult keeps Red first, and Lab2minutes is made visible.
    ''' </summary>
    Private Sub DonneEgalité()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = CoulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(165)
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text
        Lab2minutes.Visible = True

    End Sub
    ''' <summary>
    ''' In team mode the click finalises the team result. Otherwise a left click computes and shows
    ''' the winner, then sets the victory counters from nb_Vict_R and nb_Vict_B. A right click only
    ''' hides the banner, and both paths then patch the team Tag.
    ''' </summary>
    Private Sub PictFLAG_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictFLAG.MouseDown
        If b_Equipe Then
            Finalise_Result_Team(sender, e)
            'on ecrit le result de la team
        Else
            Select Case sender.MouseButtons
                Case Windows.Forms.MouseButtons.Left
                    ShowVainqueur()
                    Lab_nb_V_R.Text = CStr(nb_Vict_R)
                    Lab_nb_V_B.Text = CStr(nb_Vict_B)
                Case Windows.Forms.MouseButtons.Right
                    LabBannièreWinner.Visible = False
            End Select
            Mise_à_jour_de_PanelTeam_Tag()
        End If
    End Sub
    Private Sub Mise_à_jour_de_PanelTeam_Tag()
        Met_Result_Team_dans_Panel_Team_Tag()
        ' Drops the Tag's last character and appends WinActuel's value. The Tag must not be empty,
        ' since an empty Tag gives Mid a negative length and raises an error. The tooltip then
        ' mirrors the new Tag.
        PanelTeam.Tag = Mid(PanelTeam.Tag, 1, Len(PanelTeam.Tag) - 1) + WinActuel()
        MestoolTip.SetToolTip(PanelTeam, PanelTeam.Tag)

    End Sub
    Private Sub ShowVainqueur()

        ' Codes 1 and 2 only show the banner and colour the button. Codes 3 to 6, the tie-breaks,
        ' also add one to that side's victory label.
        Select Case WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue()
            Case 0

                DonneEgalité()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(4)
                ' A Tag of exactly 32 characters is cut to its first 15 plus a letter: H for a
                ' draw, R or B for the winner. That leaves 16 characters, and a Tag of any other
                ' length is left alone.
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) + "H"

            Case 1

                DonneVictRed()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(1)
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) + "R"

            Case 2

                DonneVictBlue()
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(2)
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) + "B"

            Case 3

                DonneVictRedNBPART()
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) + "R"
                Lab_nb_V_R.Text = CStr(Val(Lab_nb_V_R.Text) + 1)
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4("1")

            Case 4

                DonneVictBlueNBPART()
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) + "B"
                Lab_nb_V_B.Text = CStr(Val(Lab_nb_V_B.Text) + 1)
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4("2")

            Case 5

                DonneVictRedNBIP()
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) + "R"
                Lab_nb_V_R.Text = CStr(Val(Lab_nb_V_R.Text) + 1)
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4("1")


            Case 6

                DonneVictBlueNBIP()
                If Len(PanelTeam.Tag) = 32 Then PanelTeam.Tag = Mid(PanelTeam.Tag, 1, 15) + "B"
                Lab_nb_V_B.Text = CStr(Val(Lab_nb_V_B.Text) + 1)
                Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4("2")

        End Select

        ' Placed after the Select, so every code, a draw included, refreshes the team result.
        Met_Result_Team_dans_Panel_Team_Tag()

    End Sub
    ''' <summary>
    ''' Counts the parts where Red has any non-blank ippon text, from 0 to 3. Part 3 counts once
    ''' whether its 2-point or 3-point label is filled. A label holding "0" counts here but not in
    ''' int_Nb_PartiesRED.
    ''' </summary>
    Private Function Nb_Parties_R() As Integer

        Nb_Parties_R = 0
        If Trim(LabIpponREDPart1.Text) <> "" Then Nb_Parties_R += 1
        If Trim(LabIpponREDPart2.Text) <> "" Then Nb_Parties_R += 1
        If Trim(LabIppon2PTSREDPart3.Text) <> "" Or Trim(LabIppon3PTSREDPart3.Text) <> "" Then Nb_Parties_R += 1
        Return Nb_Parties_R

    End Function
    Private Function Nb_Parties_B() As Integer

        Nb_Parties_B = 0
        If Trim(LabIpponBLUEPart1.Text) <> "" Then Nb_Parties_B += 1
        If Trim(LabIpponBLUEPart2.Text) <> "" Then Nb_Parties_B += 1
        If Trim(LabIppon2PTSBLUEPart3.Text) <> "" Or Trim(LabIppon3PTSBLUEPart3.Text) <> "" Then Nb_Parties_B += 1
        Return Nb_Parties_B
    End Function

    ''' <summary>
    ''' Decision ladder: more points wins (1 or 2). On equal points, more parts decides (3 or 4),
    ''' then the larger summed ippon values (5 or 6), then a D ending one side's score in LabResult.
    ''' Example: at 10 to 10, with Red scoring in 3 parts and Blue in 2, the result is 3.
    ''' </summary>
    Private Function WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue() As Integer

        Dim intNBIPRed As Integer
        Dim intNBIPBlue As Integer
        Dim TruePTSRed As Integer
        Dim TruePTSBlue As Integer

        TruePTSRed = Val(LabPTSRED.Text)
        TruePTSBlue = Val(LabPTSBLUE.Text)
        ' Blank labels add 0, because Val returns 0 for them.
        intNBIPRed = Val(LabIpponREDPart1.Text) + Val(LabIpponREDPart2.Text) + Val(LabIppon2PTSREDPart3.Text) + Val(LabIppon3PTSREDPart3.Text)
        intNBIPBlue = Val(LabIpponBLUEPart1.Text) + Val(LabIpponBLUEPart2.Text) + Val(LabIppon2PTSBLUEPart3.Text) + Val(LabIppon3PTSBLUEPart3.Text)

        Dim retourEnt As Integer

        Dim chTypScore, chScoreGauche, chScoreDroit As String
        Select Case True

            Case TruePTSRed > TruePTSBlue

                retourEnt = 1

            Case TruePTSBlue > TruePTSRed

                retourEnt = 2

            Case TruePTSRed = TruePTSBlue

                Select Case True

                    Case Nb_Parties_R() > Nb_Parties_B()

                        retourEnt = 3

                    Case Nb_Parties_B() > Nb_Parties_R()

                        retourEnt = 4

                    Case intNBIPRed > intNBIPBlue

                        retourEnt = 5

                    Case intNBIPBlue > intNBIPRed

                        retourEnt = 6

                    Case intNBIPRed = intNBIPBlue

                        ' Last resort: LabResult is split with ScoreGauche and ScoreDroite. A D
                        ' ending the right-hand score gives 1, else a D ending the left-hand score
                        ' gives 2, else 0 for a draw. The right side is tested first.
                        chScoreGauche = ScoreGauche(LabResult.Text)
                        chScoreDroit = ScoreDroite(LabResult.Text)
                        chTypScore = Microsoft.VisualBasic.Right(chScoreDroit, 1)
                        Dim chTypRed As String
                        chTypRed = Microsoft.VisualBasic.Right(chScoreGauche, 1)
                        Select Case True

                            Case "D" = chTypScore

                                retourEnt = 1

                            Case "D" = chTypRed

                                retourEnt = 2

                            Case Else

                                retourEnt = 0

                        End Select

                    Case Else


                End Select

            Case Else


        End Select

        ' retourEnt defaults to 0, so a branch that sets nothing reports a draw.
        Return retourEnt


    End Function
    ''' <summary>
    ''' Counts the parts where Red's ippon value is above 0, giving 0 to 3. This is stricter than
    ''' Nb_Parties_R, which only needs non-blank text.
    ''' </summary>
    Private Function int_Nb_PartiesRED() As Integer

        Dim TPR1 As Integer = 0
        Dim TPR2 As Integer = 0
        Dim TPR3 As Integer = 0

        If Val(LabIpponREDPart1.Text) > 0 Then TPR1 = 1
        If Val(LabIpponREDPart2.Text) > 0 Then TPR2 = 1
        If Val(LabIppon2PTSREDPart3.Text) > 0 Or Val(LabIppon3PTSREDPart3.Text) > 0 Then TPR3 = 1

        Return TPR1 + TPR2 + TPR3
    End Function
    ''' <summary>
    ''' Blue counterpart of int_Nb_PartiesRED, with the same rules.
    ''' </summary>
    Private Function int_Nb_PartiesBLUE() As Integer
        Dim TPB1 As Integer = 0
        Dim TPB2 As Integer = 0
        Dim TPB3 As Integer = 0

        If Val(LabIpponBLUEPart1.Text) > 0 Then TPB1 = 1
        If Val(LabIpponBLUEPart2.Text) > 0 Then TPB2 = 1
        If Val(LabIppon2PTSBLUEPart3.Text) > 0 Or Val(LabIppon3PTSBLUEPart3.Text) > 0 Then TPB3 = 1

        Return TPB1 + TPB2 + TPB3
    End Function
    ''' <summary>
    ''' Returns "50 / 0" when the left-hand score of LabResult contains FI, as DonneFullRed and
    ''' DonneFullBlue write it. Otherwise it returns chRes unchanged. The test reads LabResult, not
    ''' chRes.
    ''' </summary>
    Private Function ResultPoule(ByVal chRes As String) As String
        Dim chScoreGauche, chScoreDroit As String
        chScoreGauche = ScoreGauche(LabResult.Text)
        chScoreDroit = ScoreDroite(LabResult.Text)
        Select Case True
            Case ch2incluDansCH1("FI", chScoreGauche)
                ResultPoule = "50 / 0"
            Case Else
                ResultPoule = chRes
        End Select
    End Function

    ''' <summary>
    ''' Rebuilds the scoreboard from one saved string: gTab slot 1601 in pool-table mode, else slot
    ''' 1600 + NumMatch. Layout: thirty 2-character fields at positions 1 to 60, an LT flag at 61, a
    ''' 10-character result at 63 cut at $, and a chrono at 74 to 77. Text follows the first $ and,
    ''' in team mode, the £. Mid returns an empty string past the end, so a short string leaves the
    ''' later labels blank.
    ''' </summary>
    Private Sub RemetMiniPanelSauvé()
        Dim ch_Mini_Panel_Saved As String

        Dim chRes As String
        Dim p As Integer

        If TypTabDePoules Then
            ch_Mini_Panel_Saved = gTab(1601)
        Else
            ch_Mini_Panel_Saved = gTab(1600 + NumMatch)
        End If

        LabPTSRED.Text = Mid(ch_Mini_Panel_Saved, 1, 2)
        LabPTSBLUE.Text = Mid(ch_Mini_Panel_Saved, 3, 2)
        LabIpponREDPart1.Text = Mid(ch_Mini_Panel_Saved, 5, 2)
        LabIpponBLUEPart1.Text = Mid(ch_Mini_Panel_Saved, 7, 2)
        LabIpponREDPart2.Text = Mid(ch_Mini_Panel_Saved, 9, 2)
        LabIpponBLUEPart2.Text = Mid(ch_Mini_Panel_Saved, 11, 2)
        LabIppon2PTSREDPart3.Text = Mid(ch_Mini_Panel_Saved, 13, 2)
        LabIppon2PTSBLUEPart3.Text = Mid(ch_Mini_Panel_Saved, 15, 2)
        LabIppon3PTSREDPart3.Text = Mid(ch_Mini_Panel_Saved, 17, 2)
        LabIppon3PTSBLUEPart3.Text = Mid(ch_Mini_Panel_Saved, 19, 2)
        LabWAREDPart1.Text = Mid(ch_Mini_Panel_Saved, 21, 2)
        LabWABLUEPart1.Text = Mid(ch_Mini_Panel_Saved, 23, 2)
        LabWAREDPart2.Text = Mid(ch_Mini_Panel_Saved, 25, 2)
        LabWABLUEPart2.Text = Mid(ch_Mini_Panel_Saved, 27, 2)
        LabWAREDPart3.Text = Mid(ch_Mini_Panel_Saved, 29, 2)
        LabWABLUEPart3.Text = Mid(ch_Mini_Panel_Saved, 31, 2)
        LabMaskWARED.Text = Mid(ch_Mini_Panel_Saved, 33, 2)
        LabMaskWABLUE.Text = Mid(ch_Mini_Panel_Saved, 35, 2)
        LabShidoREDPart1.Text = Mid(ch_Mini_Panel_Saved, 37, 2)
        LabShidoBLUEPart1.Text = Mid(ch_Mini_Panel_Saved, 39, 2)
        LabShidoREDPart2.Text = Mid(ch_Mini_Panel_Saved, 41, 2)
        LabShidoBLUEPart2.Text = Mid(ch_Mini_Panel_Saved, 43, 2)
        LabShidoREDPart3.Text = Mid(ch_Mini_Panel_Saved, 45, 2)
        LabShidoBLUEPart3.Text = Mid(ch_Mini_Panel_Saved, 47, 2)
        LabChuiREDPart1.Text = Mid(ch_Mini_Panel_Saved, 49, 2)
        LabChuiBLUEPart1.Text = Mid(ch_Mini_Panel_Saved, 51, 2)
        LabChuiREDPart2.Text = Mid(ch_Mini_Panel_Saved, 53, 2)
        LabChuiBLUEPart2.Text = Mid(ch_Mini_Panel_Saved, 55, 2)
        LabChuiREDPart3.Text = Mid(ch_Mini_Panel_Saved, 57, 2)
        LabChuiBLUEPart3.Text = Mid(ch_Mini_Panel_Saved, 59, 2)

        Dim chLT As String = Mid(ch_Mini_Panel_Saved, 61, 2)

        ' LT hides LabMaskWARED; any other pair, blank included, shows it.
        If chLT = "LT" Then
            LabMaskWARED.Visible = False
        Else
            LabMaskWARED.Visible = True
        End If

        chRes = Mid(ch_Mini_Panel_Saved, 63, 10)
        p = InStr(chRes, "$")
        If p > 0 Then chRes = Mid(chRes, 1, p - 1)
        LabResult.Text = chRes

        ' Fewer than 3 characters from position 73 is treated as no saved chrono, so the full
        ' FightTempsCombat is shown. Otherwise position 73 is skipped and the four characters from
        ' 74 are used.
        If Len(Mid(ch_Mini_Panel_Saved, 73)) < 3 Then
            LabChronoMAIN.Text = intSStoMSSch(FightTempsCombat)
        Else
            LabChronoMAIN.Text = Mid(ch_Mini_Panel_Saved, 74, 4)
        End If

        ' InStr returns 0 when $ is absent, and the If treats that as False. Otherwise the text
        ' after the first $ goes to chTicketTestRetB.
        If InStr(ch_Mini_Panel_Saved, "$") Then
            chTicketTestRetB = Mid(ch_Mini_Panel_Saved, InStr(ch_Mini_Panel_Saved, "$") + 1)
        Else
            chTicketTestRetB = ""
        End If


        ' Blank point fields become 0, so later Val comparisons and text joins show a number.
        If LabPTSRED.Text = "" Then LabPTSRED.Text = "0"
        If LabPTSBLUE.Text = "" Then LabPTSBLUE.Text = "0"

        ' In team mode the text after £ goes to Affiche_ResultTeam, and WinActuel's return value
        ' is not used here. SauveAvantClear runs whether or not £ was found.
        If b_Equipe Then
            If InStr(ch_Mini_Panel_Saved, "£") > 0 Then
                Dim chMesResultTeam As String
                chMesResultTeam = Mid(ch_Mini_Panel_Saved, InStr(ch_Mini_Panel_Saved, "£") + 1)
                Affiche_ResultTeam(chMesResultTeam)
                WinActuel()
            End If
            SauveAvantClear()
        End If

    End Sub
    ''' <summary>
    ''' Fits a value to the two-character width of the saved fields. A trimmed empty value gives two
    ''' spaces, and one character gets a space on its left. Longer text keeps its last two
    ''' characters, so "123" becomes "23".
    ''' </summary>
    Private Function FormatPourSave(ByVal ch As String) As String
        Dim chRet As String
        Dim t As Integer
        chRet = Trim(ch)
        t = Len(chRet)
        Select Case t
            Case 0
                Return "  "
            Case 1
                Return " " & chRet
            Case 2
                Return chRet
            Case Is > 2

                Return Mid(chRet, Len(chRet) - 1, 2)
            Case Else
                Return ch  'on laisse tel quel
        End Select


    End Function


End Class
