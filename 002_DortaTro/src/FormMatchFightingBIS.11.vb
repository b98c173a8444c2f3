' Handles mouse and keyboard input on a match-scoring form. Clicks on the penalty and decision
' labels rewrite the result text and the point totals. Key presses start and stop the main clock,
' swap the colour scheme and commit name edits. Other handlers move panels, transfer medic time
' between sides, score immobilisation values and close the form. The handlers share form-level
' state (finDeStr, the Stoppé flags, saveTempsMedR/saveTempsMedB, tbav, codP) and the text of
' LabResult and the LabPTS labels. Name edits rely on a double-click tagging TextBox1 by its
' ForeColor before Return commits it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Math

Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form


#Region "Lettres Medic Hansoku & Décisions"


    ''' <summary>
    ''' Works only on the last character of LabResult. An empty result is first replaced by a space
    ''' because Mid with a start of 0 throws, and InStr with an empty search string returns 1, which
    ''' would falsely match "XHMF". A space matches none of X, H, M or F, so an empty result always
    ''' takes the Else path on a left click.
    ''' </summary>
    Private Sub LabBlessureblue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabBlessureBLUE.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1) '26042014
        If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' Reached only when the result already ends in X, H, M or F and the blue total reads
            ' exactly "14" as text. In that case the points are saved, the result is rebuilt as
            ' "0M / 0" plus that old letter, and both totals are zeroed. Otherwise the blue
            ' hansoku handler runs with the same arguments and "M" is appended after it.
            If InStr(1, "XHMF", finDeStr) <> 0 And LabPTSBLUE.Text = "14" Then
                SauveAvantClear()
                Enlève_Pts_B_Team()
                LabResult.Text = "0M / 0" + finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                LabHansokubluedirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "M"
            End If
        Else
            ' Any button other than left undoes the mark. It resets the colour, removes the
            ' lowercase "m" entry, restores what SauveAvantClear stored and rechecks the points,
            ' in that order.
            sender.backcolor = Label8.backcolor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("m")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    ''' <summary>
    ''' Same letter logic as the blue medic handler, but it tests the red total and passes "F". The
    ''' blue forfeit handler passes lowercase "f", so the letter's case is what separates the two
    ''' sides in these calls.
    ''' </summary>
    Private Sub LabForfaitRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabForfaitRED.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
            If InStr(1, "XHMF", finDeStr) <> 0 And LabPTSRED.Text = "14" Then
                SauveAvantClear()
                Enlève_Pts_R_Team()
                LabResult.Text = "0F / 0" + finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                LabHansokuREDdirect_MouseDown(sender, e) '41 igg 26042014
                LabResult.Text = LabResult.Text & "F"
            End If
        Else
            sender.backcolor = Label7.backcolor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("F")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    Private Sub LabForfaitblue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabForfaitBLUE.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
            If InStr(1, "XHMF", finDeStr) <> 0 And LabPTSBLUE.Text = "14" Then
                SauveAvantClear()
                Enlève_Pts_B_Team()
                LabResult.Text = "0F / 0" + finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                LabHansokubluedirect_MouseDown(sender, e) '40 ig 26042014
                LabResult.Text = LabResult.Text & "F"
            End If
        Else
            sender.backcolor = Label8.backcolor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("f")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    ''' <summary>
    ''' LabResult is rebuilt after every button, including right click, so a right click still adds
    ''' "D". For red, the "D" follows the right-hand score. A middle click changes no flags but
    ''' still rewrites the text.
    ''' </summary>
    Private Sub LabDecisionRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabDecisionRED.MouseDown
        If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
            RwinF = True
            BwinF = False
            DonneVictRed()
        ElseIf sender.MouseButtons = Windows.Forms.MouseButtons.Right Then
            RwinF = False
            BwinF = False
            LabBannièreWinner.Visible = False
        End If
        LabResult.Text = ModOptions.ScoreGauche(LabResult.Text) + " / " + ModOptions.ScoreDroite(LabResult.Text) + "D"
    End Sub

    Private Sub LabDecisionblue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabDecisionBLUE.MouseDown
        If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
            RwinF = False
            BwinF = True
            DonneVictBlue()
        ElseIf sender.MouseButtons = Windows.Forms.MouseButtons.Right Then
            LabBannièreWinner.Visible = False
            RwinF = False
            BwinF = False
        End If
        ' For blue, the "D" is placed after the left-hand score instead of at the end.
        LabResult.Text = ModOptions.ScoreGauche(LabResult.Text) + "D / " + ModOptions.ScoreDroite(LabResult.Text)
    End Sub

    ''' <summary>
    ''' Puts the higher score first, with red first on a tie. For example, red "3" and blue "5"
    ''' gives "5 / 3", and red "4" and blue "4" gives "4 / 4". Val turns empty or non-numeric text
    ''' into 0.
    ''' </summary>
    Private Sub AfficheDansCaseResult()
        Dim tempo0 As Integer
        Dim tempo1 As Integer
        tempo0 = Val(LabPTSRED.Text)
        tempo1 = Val(LabPTSBLUE.Text)
        Select Case tempo0
            Case Is > tempo1 : LabResult.Text = LabPTSRED.Text + " / " + LabPTSBLUE.Text
            Case Is < tempo1 : LabResult.Text = LabPTSBLUE.Text + " / " + LabPTSRED.Text
            Case Is = tempo1 : LabResult.Text = LabPTSRED.Text + " / " + LabPTSBLUE.Text
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' Swaps the Left positions of four control pairs through temporaries, so each click mirrors
    ''' the layout and a second click restores it. Only horizontal positions change.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim TmpB As Integer
        Dim TmpR As Integer
        Dim Tmpw As Integer
        Dim Tmpl As Integer
        TmpB = Panel2.Left
        TmpR = PanelShidoRED.Left
        Tmpw = PictureBox3.Left
        Tmpl = Label36.Left
        Panel2.Left = Panel3.Left : PanelShidoRED.Left = Panel4.Left : PictureBox3.Left = PictureBox4.Left : Label36.Left = Label38.Left
        Panel3.Left = TmpB : Panel4.Left = TmpR : PictureBox4.Left = Tmpw : Label38.Left = Tmpl
    End Sub

    Private Sub FormMatchFighting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Marked handled before the Select, so every key, including ones with no case, is reported
        ' as handled.
        e.Handled = True

        Select Case e.KeyCode

            Case Is = Keys.Space                    'Format
                ' In team mode the space bar does nothing while Is_Bouton_Cbtx_Allumé returns
                ' False. This check comes before the finals text is hidden.
                If b_Equipe = True And Is_Bouton_Cbtx_Allumé() = False Then Exit Sub
                LabFinale.Visible = False
                TexteDéfileTexteFinales.Enabled = False
                If LabChronoMAIN.Text = "TIME" Then EffaceTIMEonMain()
                Select Case ChronoMainStoppé                    'risque ici de taper dans une horloge et 
                    Case False                                  'démarrer aléatoirement et integralement
                        MainTimer.Enabled = False               'plusieurs chronos simultanément
                        MainTimer.Stop() 'ig 25042014
                        ChronoMainStoppé = True
                        LabChronoMAIN.ForeColor = coulFond
                        ImmobBlueTimer.Enabled = False
                        ImmobRougeTimer.Enabled = False
                    Case True
                        ' A clock showing "0:00" is never restarted. The finals label has already
                        ' been hidden by this point.
                        If Trim(LabChronoMAIN.Text) = "0:00" Then Exit Sub
                        MainTimer.Enabled = True
                        ChronoMainStoppé = False
                        LabChronoMAIN.ForeColor = Color.Yellow
                        ' Each immobilisation timer resumes only if its display is not "00".
                        ' Stopping the main clock above always disables both of them.
                        If Trim(LabChronoImmobRED.Text) <> "00" Then ImmobRougeTimer.Enabled = True
                        If Trim(LabChronoImmobBLUE.Text) <> "00" Then ImmobBlueTimer.Enabled = True
                End Select

            Case Is = Keys.Escape : Me.Close()

            Case Is = Keys.F2       'Déplacement
                ' Toggles on LabPTSRED's back colour alone. .NET Color equality also compares
                ' whether a colour is named, so a back colour that has black's ARGB value but is
                ' not Color.Black goes to Case Else.
                Select Case LabPTSRED.BackColor
                    Case Is = Color.Black
                        LabNameRed.BackColor = coulBackRed
                        LabNameRed.ForeColor = coulForeRed
                        LabNameBlue.BackColor = coulBackBlue
                        LabNameBlue.ForeColor = coulForeBlue
                        LabPTSRED.BackColor = coulBackRed
                        LabPTSRED.ForeColor = coulForeRed
                        LabPTSBLUE.BackColor = coulBackBlue
                        LabPTSBLUE.ForeColor = coulForeBlue

                    Case Else
                        LabNameRed.BackColor = Color.Black
                        LabNameRed.ForeColor = coulForeRed
                        LabNameBlue.BackColor = Color.Black
                        LabNameBlue.ForeColor = Color.PowderBlue
                        LabPTSRED.BackColor = Color.Black
                        LabPTSRED.ForeColor = coulForeRed
                        LabPTSBLUE.BackColor = Color.Black
                        LabPTSBLUE.ForeColor = Color.PowderBlue

                End Select

            Case Keys.F11, Keys.F12
                ' Select Case True stops at the first enabled timer. The order is red
                ' immobilisation, blue immobilisation, red medic, blue medic, so each press swaps
                ' only one chrono.
                Select Case True
                    Case ImmobRougeTimer.Enabled = True
                        Call LabChronoImmobREDInverseBLUERED()
                    Case ImmobBlueTimer.Enabled = True
                        Call LabChronoImmobBLUEInverseBLUERED()
                    Case MedicRedTimer.Enabled = True
                        permuteChronoMedR()
                    Case MedicBlueTimer.Enabled = True
                        permuteChronoMedB()
                End Select

            Case Is = Keys.Return                  'Format

                If TextBox1.Visible = True Then
                    Select Case True
                        ' The ForeColor set by the double-click handlers decides whether the edit
                        ' goes to red or blue. If it matches neither colour, nothing is copied and
                        ' the box is still hidden.
                        Case TextBox1.ForeColor.Equals(coulCOMBATRED) = True
                            LabNameRed.Text = strToEncodingWindows1252(TextBox1.Text)
                            tbav = Split(LabNameRed.Text, "-")
                            ' Needs at least one hyphen. Element 1 of the split becomes codP, so
                            ' for "NAME-XX-Y" it is "XX" and the rest is ignored. The flag is
                            ' hidden whenever imgFlag returns an image exactly 100 pixels wide.
                            If UBound(tbav) > 0 Then
                                codP = tbav(1)
                                Label2.Text = tbav(1)
                                PicturePaysRouge.Image = imgFlag(codP)
                                If imgFlag(codP).Width = 100 Then PicturePaysRouge.Visible = False Else PicturePaysRouge.Visible = True
                            Else
                                PicturePaysRouge.Visible = False
                                Label2.Text = ""
                            End If
                        Case TextBox1.ForeColor.Equals(coulCOMBATBLUE) = True
                            LabNameBlue.Text = strToEncodingWindows1252(TextBox1.Text)
                            tbav = Split(LabNameBlue.Text, "-")
                            If UBound(tbav) > 0 Then
                                codP = tbav(1)
                                Label3.Text = tbav(1)
                                PicturePaysBlanc.Image = imgFlag(codP)
                                If imgFlag(codP).Width = 100 Then PicturePaysBlanc.Visible = False Else PicturePaysBlanc.Visible = True
                            Else
                                PicturePaysBlanc.Visible = False
                                Label3.Text = ""
                            End If
                    End Select
                    TextBox1.Visible = False
                End If

                If TextBox2.Visible = True Then
                    LabNomCat.Text = TextBox2.Text
                    TextBox2.Visible = False
                    CentrageNomCat()
                End If

        End Select

    End Sub

    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.Click
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False
    End Sub

    Private Sub LabNameBlue_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNameBlue.DoubleClick
        TextBox1.Visible = True
        TextBox1.SelectAll()
        TextBox1.Focus()
        ' Setting Text resets the selection, so SelectAll and Focus are called again after it to
        ' leave the whole copied name selected. The ForeColor marks this edit as blue for the
        ' Return key.
        TextBox1.Text = LabNameBlue.Text
        TextBox1.ForeColor = coulCOMBATBLUE
        TextBox1.SelectAll()
        TextBox1.Focus()
    End Sub

    Private Sub LabNameRed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNameRed.DoubleClick
        TextBox1.Visible = True
        TextBox1.SelectAll()
        TextBox1.Focus()
        TextBox1.Text = LabNameRed.Text
        TextBox1.ForeColor = coulCOMBATRED
        TextBox1.SelectAll()
        TextBox1.Focus()
    End Sub


#Region "Module permute Chronos Medic & Immob"

    Private Sub permuteChronoMedR()
        MedicRedTimer.Enabled = False
        MedicBlueTimer.Enabled = False
        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True
        Dim TempsProrata As Integer
        ' TempsProrata is how much the red value has dropped since saveTempsMedR was recorded,
        ' measured with chMSStoSSint. For example, with a saved value of 120 and a current value
        ' of 105, TempsProrata is 15. Blue's converted value is then lowered by 15, and red is put
        ' back to its saved text.
        TempsProrata = chMSStoSSint(saveTempsMedR) - chMSStoSSint(LabChronoMedRED.Text)
        LabChronoMedBLUE.Text = intSStoMSSch(chMSStoSSint(LabChronoMedBLUE.Text) - TempsProrata)
        LabChronoMedRED.Text = saveTempsMedR
        LabChronoMedBLUE.BackColor = Color.Yellow
        LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
        LabChronoMedRED.BackColor = coulInActifTémoinRED

        ' Records blue's value at this hand-over, which permuteChronoMedB uses later as its
        ' baseline. Both timers were stopped first, so neither ticks during the transfer.
        saveTempsMedB = LabChronoMedBLUE.Text
        MedicBlueTimer.Enabled = True
        ChronoMedicBlueStoppé = False
    End Sub

    Private Sub permuteChronoMedB()
        MedicRedTimer.Enabled = False
        MedicBlueTimer.Enabled = False
        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True
        Dim TempsProrata As Integer
        ' Mirror of permuteChronoMedR. The blue time used since saveTempsMedB was recorded is
        ' taken off red, blue is restored, and red becomes the active chrono.
        TempsProrata = chMSStoSSint(saveTempsMedB) - chMSStoSSint(LabChronoMedBLUE.Text)
        LabChronoMedRED.Text = intSStoMSSch(chMSStoSSint(LabChronoMedRED.Text) - TempsProrata)
        LabChronoMedBLUE.Text = saveTempsMedB
        LabChronoMedRED.BackColor = Color.Yellow
        LabChronoMedRED.ForeColor = coulCOMBATRED
        LabChronoMedBLUE.BackColor = Color.PowderBlue
        MedicRedTimer.Enabled = True
        ChronoMedicRedStoppé = False
        saveTempsMedR = LabChronoMedRED.Text
    End Sub

#End Region


    Private Sub LabValImmobR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabValImmobR.MouseDown
        ' A throwaway Control named after the event ("ctlImmobRWA" or "ctlImmobRIP") is passed to
        ' EnrichitTicketFight and disposed right after. Only its Name carries information.
        Dim tempo As Control
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                Select Case LabValImmobR.Text
                    Case "WA"
                        tempo = New Control
                        tempo.Name = "ctlImmobRWA"
                        EnrichitTicketFight(tempo)
                        tempo.Dispose()
                        Select Case True
                            ' A WA goes into LabMaskWARED when that mask is visible, otherwise
                            ' into LabWAREDPart3. The total then goes through the same incrementer
                            ' once, whether the value is WA or IP.
                            Case LabMaskWARED.Visible
                                LabMaskWARED.Text = IncrémentationSansContrôleBouton(LabMaskWARED.Text)
                            Case Else
                                LabWAREDPart3.Text = IncrémentationSansContrôleBouton(LabWAREDPart3.Text)
                        End Select
                        LabPTSRED.Text = IncrémentationSansContrôleBouton(LabPTSRED.Text)
                        ContrôlePoints()
                    Case "IP"
                        tempo = New Control
                        tempo.Name = "ctlImmobRIP"
                        EnrichitTicketFight(tempo)
                        tempo.Dispose()
                        LabIppon2PTSREDPart3.Text = IncrémentationSansContrôleBouton(LabIppon2PTSREDPart3.Text)
                        LabPTSRED.Text = IncrémentationSansContrôleBouton(LabPTSRED.Text)
                        ContrôlePoints()
                End Select
                ' After a left click, both immobilisation chronos are cleared, even when the text
                ' is neither "WA" nor "IP". A right click clears only red's.
                EffaceChronoImmobRouge()
                EffaceChronoImmobBlue()
            Case Windows.Forms.MouseButtons.Right
                EffaceChronoImmobRouge()
        End Select
    End Sub

    Private Sub LabValImmobB_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabValImmobB.MouseDown
        Dim tempo As Control
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                Select Case LabValImmobB.Text
                    Case "WA"
                        tempo = New Control
                        tempo.Name = "ctlImmobBWA"
                        EnrichitTicketFight(tempo)
                        tempo.Dispose()
                        Select Case True
                            Case LabMaskWABLUE.Visible
                                LabMaskWABLUE.Text = IncrémentationSansContrôleBouton(LabMaskWABLUE.Text)
                            Case Else
                                LabWABLUEPart3.Text = IncrémentationSansContrôleBouton(LabWABLUEPart3.Text)
                        End Select
                        LabPTSBLUE.Text = IncrémentationSansContrôleBouton(LabPTSBLUE.Text)
                        ContrôlePoints()
                    Case "IP"
                        tempo = New Control
                        tempo.Name = "ctlImmobBIP"
                        EnrichitTicketFight(tempo)
                        tempo.Dispose()
                        LabIppon2PTSBLUEPart3.Text = IncrémentationSansContrôleBouton(LabIppon2PTSBLUEPart3.Text)
                        LabPTSBLUE.Text = IncrémentationSansContrôleBouton(LabPTSBLUE.Text)
                        ContrôlePoints()
                End Select
                EffaceChronoImmobRouge()
                EffaceChronoImmobBlue()
            Case Windows.Forms.MouseButtons.Right
                ' A right click clears only the blue chrono, leaving red's running.
                EffaceChronoImmobBlue()
        End Select
    End Sub

    Private Sub LabRéinit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        VidePoints()
    End Sub

    Private Sub RefaitTotaux()
        Dim Wa As Integer
        Dim IP As Integer
        Dim W As Integer
        Dim w3 As Integer
        Dim w4 As Integer
        Wa = Val(LabMaskWARED.Text)
        IP = Val(LabIpponREDPart1.Text)
        W = Val(LabIpponREDPart2.Text)
        w3 = Val(LabIppon2PTSREDPart3.Text)
        w4 = Val(LabIppon3PTSREDPart3.Text)
        ' Weights: WA mask ×1, Ippon parts 1 and 2 ×2, Ippon2PTS ×2, Ippon3PTS ×3. For example, 2,
        ' 1, 0, 1 and 1 gives 2+2+0+2+3 = 9. The sum reads LabMaskWARED, not LabWAREDPart3.
        LabPTSRED.Text = Wa + IP * 2 + W * 2 + (w3 * 2) + (w4 * 3)
        Wa = Val(LabMaskWABLUE.Text)
        IP = Val(LabIpponBLUEPart1.Text)
        W = Val(LabIpponBLUEPart2.Text)
        w3 = Val(LabIppon2PTSBLUEPart3.Text)
        w4 = Val(LabIppon3PTSBLUEPart3.Text)
        LabPTSBLUE.Text = Wa + IP * 2 + W * 2 + (w3 * 2) + (w4 * 3)
    End Sub

    Private Sub Label52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label52.Click
        SonFinTemps()
    End Sub

    Private Sub LabAnnule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAnnule.Click
        ' The flag is set before Close, so it is already true during the closing events and after
        ' the form is gone. LabQuit closes without setting it.
        ModInit.MatchAnnulé = True
        Close()
    End Sub

    Private Sub LabQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabQuit.Click
        Close()
    End Sub

    Public Function str_MSS_TempsEcoulé() As String '12092015
        Dim tmp1 As Integer
        Dim tmp2 As Integer
        Dim tmp As Object
        Dim tmpt As Integer
        Dim Ttmin As String 'résultat min sortie
        Dim Ttmod As String 'Résultat sec sortie

        Dim TempsChrono As String = Trim(LabChronoMAIN.Text)
        Dim TempTAb() As String = Split(TempsChrono, ":")
        ' Expects "m:ss" in LabChronoMAIN. Text without a colon, such as "TIME", has no element 1,
        ' and indexing it throws IndexOutOfRangeException.
        tmp1 = Val(TempTAb(0)) * 60
        tmp2 = Val(TempTAb(1))
        tmp = tmp1 + tmp2
        ' Elapsed seconds are FightTempsCombat minus the seconds still shown. For example, 180
        ' minus 85 (from "1:25") gives 95.
        tmpt = FightTempsCombat - tmp
        Ttmin = Int(tmpt / 60)
        Ttmod = CStr(tmpt Mod 60)
        If Len(Ttmod) = 1 Then Ttmod = "0" & Ttmod

        ' Minutes followed by two-digit seconds with no separator. For example, 95 seconds gives
        ' "135" and 65 seconds gives "105".
        Return Ttmin & Ttmod

    End Function

End Class
