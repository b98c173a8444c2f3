' Handles the match form's outcome buttons, the panel swap, keyboard shortcuts, name editing and
' the swapping of medical timers. Each outcome label works the same way: a left click applies the
' outcome, and a right click reverts it by removing its letter from the ticket, calling
' RestaureAprèsClear and then ContrôlePoints. The H, M and F handlers run the matching "direct"
' handler and then append their own letter to LabResult. All handlers share the form-level
' finDeStr, the RwinF/BwinF flags, ChronoMainStoppé, and the LabResult and LabPTS texts, which act
' as the live score.
Option Strict Off
Option Explicit On

Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

    Private Sub LabHansokuREDdirect_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuREDdirect.MouseDown
        ' Stopping the main clock first means the outcome is recorded against a frozen time; the
        ' H/M/F handlers only reach this when they delegate here.
        StoppeChronoMainCourt()
        ' finDeStr keeps the last character of the result, e.g. "50 / 0X" gives "X". An empty text
        ' is replaced by a space because Mid with a start of 0 (from Len of "") raises an error.
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        ' Option Strict Off lets sender be used late-bound; MouseButtons is the shared Control
        ' property giving the buttons held right now.
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            sender.backcolor = coulButUtilisé
            ' "And" evaluates both sides, so BleuDéjàEliminé runs even when the letter test fails.
            ' When the result already ends in X, H, M or F and blue is already out, both fighters
            ' lose: e.g. "50 / 0H" becomes "0X / 0H" with both scores at 0.
            If Not InStr(1, "XHMF", finDeStr) = 0 And BleuDéjàEliminé() Then
                ' SauveAvantClear is paired with the RestaureAprèsClear call in the right-click
                ' branch, which undoes this double loss.
                SauveAvantClear()
                LabResult.Text = "0X / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
                EnrichitTicketFight(sender)
            Else
                Sauve()
                LabMaskWABLUE.Visible = True
                LabMaskWARED.Visible = True

                ' Blue is given 50 only if it has fewer than 14 points; e.g. blue "3" becomes
                ' "50", while blue "20" stays "20". The mask label always shows 50.
                LabMaskWABLUE.Text = "50"
                If CInt(Val(LabPTSBLUE.Text)) < 14 Then LabPTSBLUE.Text = "50"
                LabPTSRED.Text = "0"
                DonneVictBlue()
                ' This only passes when the click came from this label itself. When the H/M/F
                ' handlers delegate here, sender is their own label, so LabResult is left alone
                ' and they just append their letter to the current text.
                If sender.name = "LabHansokuREDdirect" Then
                    ' The winner's points come first and the loser's are marked with X, e.g. "50 /
                    ' 0X".
                    LabResult.Text = LabPTSBLUE.Text & " / " & LabPTSRED.Text & "X"
                End If

                EnrichitTicketFight(sender)

            End If
        ElseIf sender.MouseButtons = System.Windows.Forms.MouseButtons.Right Then
            ' Right click restores the neutral colour taken from Label7. Red handlers pass
            ' uppercase letters to the ticket-removal routine, while blue handlers pass the same
            ' letters in lowercase.
            sender.backcolor = Label7.BackColor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("X")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the red direct handler with the colours swapped. Its win branch does not set
    ''' LabMaskWARED.Text.
    ''' </summary>
    Private Sub LabHansokubluedirect_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuBLUEdirect.MouseDown
        StoppeChronoMainCourt()
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            sender.backcolor = coulButUtilisé
            ' Both fighters lose if the result already ends in an outcome letter and red is
            ' already eliminated; the result is written the same way, "0X / 0" plus the previous
            ' letter.
            If Not InStr(1, "XHMF", finDeStr) = 0 And RougeDéjàEliminé() Then
                SauveAvantClear()
                LabResult.Text = "0X / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
                EnrichitTicketFight(sender)
            Else
                Sauve()
                LabMaskWARED.Visible = True
                LabMaskWABLUE.Visible = True

                ' Red gets 50 only if it has fewer than 14 points; e.g. red "9" becomes "50".
                If CInt(Val(LabPTSRED.Text)) < 14 Then LabPTSRED.Text = "50"
                LabPTSBLUE.Text = "0"
                DonneVictRed()
                If sender.name = "LabHansokuBLUEdirect" Then
                    LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text & "X"
                End If
                EnrichitTicketFight(sender)

            End If
        ElseIf sender.MouseButtons = System.Windows.Forms.MouseButtons.Right Then
            sender.backcolor = Label8.BackColor
            ' Lowercase "x" picks out the blue entry to remove from the ticket.
            EnlèveLetre_L_etTempsDanschTicketTestRetB("x")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    Private Sub LabHansokuRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuRED.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)

        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            ' Here a previous elimination is detected by red showing exactly "50" rather than by
            ' calling the elimination check. This branch neither stops the clock nor touches the
            ' ticket; it only sets the double-loss result, e.g. "0H / 0X".
            If Not InStr(1, "XHMF", finDeStr) = 0 And LabPTSRED.Text = "50" Then
                SauveAvantClear()
                LabResult.Text = "0H / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                ' The direct handler re-reads the mouse state, stops the clock, colours the
                ' sender, awards blue and records the ticket. Because sender is not
                ' LabHansokuREDdirect, the result text is not rebuilt there, so "H" is appended to
                ' the existing text.
                LabHansokuREDdirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "H"
            End If
        ElseIf sender.MouseButtons = System.Windows.Forms.MouseButtons.Right Then
            sender.backcolor = Label7.BackColor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("H")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    Private Sub LabHansokuBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuBLUE.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)

        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            ' Blue's earlier elimination win is detected by its score reading exactly "50".
            If Not InStr(1, "XHMF", finDeStr) = 0 And LabPTSBLUE.Text = "50" Then
                SauveAvantClear()
                LabResult.Text = "0H / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False

            Else
                LabHansokubluedirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "H"
            End If
        Else
            sender.backcolor = Label8.BackColor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("h")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    Private Sub LabBlessureRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabBlessureRED.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            ' Same double-loss test as the hansoku handler; the result gets the M marker, e.g. "0M
            ' / 0H".
            If Not InStr(1, "XHMF", finDeStr) = 0 And LabPTSRED.Text = "50" Then
                SauveAvantClear()
                LabResult.Text = "0M / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                LabHansokuREDdirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "M"
            End If
        Else
            sender.backcolor = Label7.BackColor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("M")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    Private Sub LabBlessureblue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabBlessureBLUE.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            If Not InStr(1, "XHMF", finDeStr) = 0 And LabPTSBLUE.Text = "50" Then
                SauveAvantClear()
                LabResult.Text = "0M / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                LabHansokubluedirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "M"
            End If
        Else
            sender.backcolor = Label8.BackColor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("m")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    Private Sub LabForfaitRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabForfaitRED.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            ' Forfeit follows the hansoku pattern with the letter F.
            If Not InStr(1, "XHMF", finDeStr) = 0 And LabPTSRED.Text = "50" Then
                SauveAvantClear()
                LabResult.Text = "0F / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                LabHansokuREDdirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "F"
            End If
        Else
            sender.backcolor = Label7.BackColor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("F")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    Private Sub LabForfaitblue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabForfaitBLUE.MouseDown
        finDeStr = LabResult.Text
        If finDeStr = "" Then finDeStr = " "
        finDeStr = Mid(finDeStr, Len(finDeStr), 1)
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            If Not InStr(1, "XHMF", finDeStr) = 0 And LabPTSBLUE.Text = "50" Then
                SauveAvantClear()
                LabResult.Text = "0F / 0" & finDeStr
                LabPTSRED.Text = "0"
                LabPTSBLUE.Text = "0"
                LabBannièreWinner.Visible = False
            Else
                LabHansokubluedirect_MouseDown(sender, e)
                LabResult.Text = LabResult.Text & "F"
            End If
        Else
            sender.backcolor = Label8.BackColor
            EnlèveLetre_L_etTempsDanschTicketTestRetB("f")
            RestaureAprèsClear()
            ContrôlePoints()
        End If
    End Sub

    ''' <summary>
    ''' Left click declares red the winner. Right click clears both flags and hides the banner.
    ''' </summary>
    Private Sub LabDecisionRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabDecisionRED.MouseDown
        StoppeChronoMainCourt()
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            RwinF = True
            BwinF = False
            DonneVictRed()
        ElseIf sender.MouseButtons = System.Windows.Forms.MouseButtons.Right Then
            RwinF = False
            BwinF = False
            LabBannièreWinner.Visible = False
        End If
        ' For every button, the result is rebuilt from the two ModOptions score parts of the
        ' current text, with D added after the right-hand score.
        LabResult.Text = ModOptions.ScoreGauche(LabResult.Text) & " / " & ModOptions.ScoreDroite(LabResult.Text) & "D"
    End Sub
    Private Sub LabDecisionblue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabDecisionBLUE.MouseDown
        StoppeChronoMainCourt()
        If sender.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            RwinF = False
            BwinF = True
            DonneVictBlue()
        ElseIf sender.MouseButtons = System.Windows.Forms.MouseButtons.Right Then
            LabBannièreWinner.Visible = False
            RwinF = False
            BwinF = False
        End If
        ' The blue version places D after the left-hand score, so the decision marker sits on the
        ' other side from the red version.
        LabResult.Text = ModOptions.ScoreGauche(LabResult.Text) & "D" & " / " & ModOptions.ScoreDroite(LabResult.Text)
    End Sub

    ''' <summary>
    ''' Puts the higher score first and, on a tie, red's. For example red 3 and blue 7 give "7 / 3",
    ''' and 5 and 5 give red's "5 / 5". Val returns a Double that is rounded into the Integer
    ''' variables.
    ''' </summary>
    Private Sub AfficheDansCaseResult()
        Dim strPR, strPB As Integer
        strPR = Val(LabPTSRED.Text)
        strPB = Val(LabPTSBLUE.Text)
        Select Case strPR
            Case Is > strPB
                LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text
            Case Is < strPB
                LabResult.Text = LabPTSBLUE.Text & " / " & LabPTSRED.Text
            Case strPB
                LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text
        End Select
    End Sub

    ''' <summary>
    ''' Swaps the horizontal positions of four red/blue control pairs and of the two immobilisation
    ''' value labels, and also swaps their alignment so each text still leans toward its new side. A
    ''' second click puts everything back.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, _
           ByVal e As System.EventArgs) Handles PictureBox1.Click
        'Inverse les panel rouge et bleu
        Dim tpGS, tpGR, tpGI, tpGH As Integer
        Dim tpIF As System.Drawing.ContentAlignment
        tpGS = Panel2.Left
        tpGR = PanelShidoRED.Left
        tpGI = PictureBox3.Left
        tpGH = Label36.Left

        Panel2.Left = Panel3.Left
        PanelShidoRED.Left = Panel4.Left
        PictureBox3.Left = PictureBox4.Left
        Label36.Left = Label38.Left

        Panel3.Left = tpGS
        Panel4.Left = tpGR
        PictureBox4.Left = tpGI
        Label38.Left = tpGH

        ' tpGH is reused as a scratch variable; its earlier value was already written to Label38.
        tpGH = LabValImmobR2.Left
        LabValImmobR2.Left = LabValImmobB2.Left
        LabValImmobB2.Left = tpGH

        tpIF = LabValImmobR2.TextAlign
        LabValImmobR2.TextAlign = LabValImmobB2.TextAlign
        LabValImmobB2.TextAlign = tpIF

    End Sub

    Private Sub FormMatchFighting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Every key is marked handled, including keys no case uses.
        e.Handled = True
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Space

                '***************   Space   *******************
                LabFinale.Visible = False
                TexteDéfileTexteFinales.Enabled = False

                ' A "TIME" display is cleared before toggling so the clock text can be read again.
                If LabChronoMAIN.Text = "TIME" Then EffaceTIMEonMain()
                ' Space toggles the main clock. Stopping it also halts both immobilisation timers
                ' and greys the text. The medical timers are not touched.
                If Not ChronoMainStoppé Then
                    MainTimer.Enabled = False
                    MainTimer.Stop()
                    ChronoMainStoppé = True
                    LabChronoMAIN.ForeColor = System.Drawing.SystemColors.Control
                    ImmobBlueTimer.Enabled = False
                    ImmobRougeTimer.Enabled = False
                Else
                    If ChronoMainStoppé = True Then
                        ' A clock at "0:00" cannot be restarted; it stays stopped.
                        If Trim(LabChronoMAIN.Text) = "0:00" Then
                            Exit Sub
                        End If
                        MainTimer.Enabled = True
                        ChronoMainStoppé = False
                        LabChronoMAIN.ForeColor = System.Drawing.Color.Yellow
                        ' Each immobilisation timer resumes only if its count is not "00", so a
                        ' finished count stays idle.
                        If Not Trim(LabChronoImmobRED.Text) = "00" Then
                            ImmobRougeTimer.Enabled = True
                        End If
                        If Not Trim(LabChronoImmobBLUE.Text) = "00" Then
                            ImmobBlueTimer.Enabled = True
                        End If
                    End If

                End If

            Case System.Windows.Forms.Keys.Escape

                '***************   Escape   *******************
                Me.Close()

            Case System.Windows.Forms.Keys.F11, System.Windows.Forms.Keys.F12

                '***************   F11 / F12   *******************

                Dim b As Boolean = True
                ' The Select Case True idiom runs only the first match, in the order red
                ' immobilisation, blue immobilisation, red medical, blue medical. If none of these
                ' timers is enabled, F11/F12 does nothing.
                Select Case b
                    Case ImmobRougeTimer.Enabled
                        LabChronoImmobREDInverseBLUERED()
                    Case ImmobBlueTimer.Enabled
                        LabChronoImmobBLUEInverseBLUERED()
                    Case MedicRedTimer.Enabled
                        permuteChronoMedR()
                    Case MedicBlueTimer.Enabled
                        permuteChronoMedB()
                End Select

            Case System.Windows.Forms.Keys.Return

                '*****************  enter *******************
                If TextBox1.Visible Then
                    '  Edition des noms
                    Dim b As Boolean = True
                    ' The edited side is told apart by TextBox1's fore colour, which the
                    ' double-click handlers set to the side's fight colour.
                    Select Case b

                        Case TextBox1.ForeColor.Equals(coulCOMBATRED)
                            'Saisie du champ rouge
                            LabNameRed.Text = strToEncodingWindows1252(TextBox1.Text)
                            ' The text after the first "-" is the flag code; e.g. "ABC-DEF-GHI"
                            ' gives "DEF". A name without "-" hides the flag.
                            tbav = Split(LabNameRed.Text, "-")
                            If UBound(tbav) > 0 Then
                                codP = tbav(1)
                                PicturePaysRouge.Image = imgFlag(codP)
                                ' A flag image exactly 100 pixels wide hides the picture instead
                                ' of showing it.
                                If imgFlag(codP).Width = 100 Then
                                    PicturePaysRouge.Visible = False
                                Else
                                    PicturePaysRouge.Visible = True
                                End If
                            Else
                                PicturePaysRouge.Visible = False
                            End If

                        Case TextBox1.ForeColor.Equals(coulCOMBATBLUE)
                            'Saisie du champ bleu
                            LabNameBlue.Text = strToEncodingWindows1252(TextBox1.Text)
                            tbav = Split(LabNameBlue.Text, "-")
                            If UBound(tbav) > 0 Then
                                codP = tbav(1)
                                PicturePaysBlanc.Image = imgFlag(codP)
                                If imgFlag(codP).Width = 100 Then
                                    PicturePaysBlanc.Visible = False
                                Else
                                    PicturePaysBlanc.Visible = True
                                End If
                            Else
                                PicturePaysBlanc.Visible = False
                            End If

                    End Select
                    TextBox1.Visible = False
                End If
                ' The category box is handled separately, so one Enter can commit both a name and
                ' the category.
                If TextBox2.Visible Then
                    LabNomCat.Text = TextBox2.Text
                    TextBox2.Visible = False
                    ' Centring runs after the new text is set because it depends on the label's
                    ' content.
                    CentrageNomCat()
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Clicking the finals banner stops its scrolling and hides it, as Space does.
    ''' </summary>
    Private Sub LabFinale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabFinale.Click
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False
    End Sub

    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.Click
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False
    End Sub

    ''' <summary>
    ''' Loads the blue name into the shared edit box and marks it with the blue colour so that Enter
    ''' writes it back to LabNameBlue. SelectAll and Focus are repeated after Text is set because
    ''' assigning Text drops the earlier selection.
    ''' </summary>
    Private Sub LabNameBlue_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNameBlue.DoubleClick
        '  Editer le nom du BLEU
        TextBox1.Visible = True
        TextBox1.SelectAll()
        TextBox1.Focus()
        TextBox1.Text = LabNameBlue.Text
        TextBox1.ForeColor = coulCOMBATBLUE
        TextBox1.SelectAll()
        TextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Red counterpart: the red colour makes Enter write the text back to LabNameRed.
    ''' </summary>
    Private Sub LabNameRed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNameRed.DoubleClick
        '  Editer le nom du ROUGE
        TextBox1.Visible = True
        TextBox1.SelectAll()
        TextBox1.Focus()
        TextBox1.Text = LabNameRed.Text
        TextBox1.ForeColor = coulCOMBATRED
        TextBox1.SelectAll()
        TextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Moves the running medical time from red to blue. Both timers stop first. dif is how far red
    ''' has run since saveTempsMedR, measured through chMSStoSSint. That amount is taken off blue,
    ''' and red goes back to its saved value. For example, with converted values saved red 120,
    ''' current red 100 and blue 120, dif is 20, blue becomes 100 and red shows 120 again.
    ''' </summary>
    Private Sub permuteChronoMedR()
        '   Permute medx En RED -> Blue -> RED
        MedicRedTimer.Enabled = False
        MedicBlueTimer.Enabled = False
        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True
        Dim dif As Integer = chMSStoSSint(saveTempsMedR) - chMSStoSSint(LabChronoMedRED.Text)
        LabChronoMedBLUE.Text = intSStoMSSch(chMSStoSSint(LabChronoMedBLUE.Text) - dif)
        LabChronoMedRED.Text = saveTempsMedR
        LabChronoMedBLUE.BackColor = System.Drawing.Color.Yellow
        LabChronoMedBLUE.ForeColor = coulCOMBATBLUE
        LabChronoMedRED.BackColor = coulInActifTémoinRED
        ' Blue's start value is saved before its timer resumes, so the next swap back measures
        ' only the time used after this point.
        saveTempsMedB = LabChronoMedBLUE.Text
        MedicBlueTimer.Enabled = True
        ChronoMedicBlueStoppé = False
    End Sub

    ''' <summary>
    ''' Reverse of permuteChronoMedR: the time blue used since saveTempsMedB is charged to red, blue
    ''' is restored to its saved value, and the red timer runs.
    ''' </summary>
    Private Sub permuteChronoMedB()
        '   Permute medx En BLUE -> RED -> BLUE
        MedicRedTimer.Enabled = False
        MedicBlueTimer.Enabled = False
        ChronoMedicRedStoppé = True
        ChronoMedicBlueStoppé = True
        Dim dif As Integer = chMSStoSSint(saveTempsMedB) - chMSStoSSint(LabChronoMedBLUE.Text)
        LabChronoMedRED.Text = intSStoMSSch(chMSStoSSint(LabChronoMedRED.Text) - dif)
        LabChronoMedBLUE.Text = saveTempsMedB
        LabChronoMedRED.BackColor = System.Drawing.Color.Yellow
        LabChronoMedRED.ForeColor = coulCOMBATRED
        LabChronoMedBLUE.BackColor = coulInActifTémoinBLUE
        MedicRedTimer.Enabled = True
        ChronoMedicRedStoppé = False
        ' Red's reference value is taken right after its timer is enabled; the next swap measures
        ' the time used from here.
        saveTempsMedR = LabChronoMedRED.Text
    End Sub
End Class
