' Keeps the score of a red-against-blue bout in three parts, with ippon, WA, shido and chui marks
' held as label texts. Mouse-down handlers pass a label to IncrémentePoints and then call
' ContrôlePoints. ContrôlePoints recomputes totals, lights the per-part ippon and chui indicators,
' and decides a win by full ippon or by two chuis, moving bout points into the team score labels.
' LabClear copies every score label into the shared tabPts array and blanks it, and a right-click
' writes that array back, so both depend on the fixed index layout that VidePoints also uses.
' Every scoring handler first refuses input while the team panel is shown and is_BoutonJauneActif
' returns False.
Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A part 3 chui for red gives blue two WA marks and two points. Each of the two blocks sends
    ''' blue's WA to the mask label when that mask is visible, otherwise to the part 3 WA label.
    ''' Blue's total then gets the same call twice before ContrôlePoints re-evaluates the bout.
    ''' </summary>
    Private Sub LabchuiREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiREDPart3.MouseDown
        ' With And, both conditions are evaluated. The prompt appears only when the team panel is
        ' up and the yellow button is not active.
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then
            MsgBox("Lancez un match !") : Exit Sub
        End If
        ' Late-bound MouseButtons reaches the shared Control.MouseButtons, which gives the buttons
        ' held right now. A right click on an empty label stops here, so neither fighter's marks
        ' change.
        If sender.mousebuttons = Windows.Forms.MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender)
        If LabMaskWABLUE.Visible = False Then
            IncrémentePoints(LabWABLUEPart3)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        If LabMaskWABLUE.Visible = False Then
            IncrémentePoints(LabWABLUEPart3)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        IncrémentePoints(LabPTSBLUE)
        IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Mirror of the red part 3 chui handler: red receives the two WA marks, on its mask label or
    ''' its part 3 WA label, and two points on its total.
    ''' </summary>
    Private Sub LabchuibluePart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiBLUEPart3.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then
            MsgBox("Lancez un match !") : Exit Sub
        End If
        If sender.mousebuttons = Windows.Forms.MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender)
        If LabMaskWARED.Visible = False Then
            IncrémentePoints(LabWAREDPart3)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        If LabMaskWARED.Visible = False Then
            IncrémentePoints(LabWAREDPart3)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        IncrémentePoints(LabPTSRED)
        IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Clicking red's masked WA label adjusts it together with red's total. When it already shows
    ''' FullIpponText while the winner banner is up, the click is forwarded to LabClear_MouseDown
    ''' instead.
    ''' </summary>
    Private Sub LabMaskWARED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabMaskWARED.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then
            MsgBox("Lancez un match !") : Exit Sub
        End If
        If sender.mousebuttons = Windows.Forms.MouseButtons.Right And sender.text = "" Then Exit Sub
        ' The forwarded sender is not named LabClear, so a left click clears without the save
        ' dialog and a right click restores the snapshot.
        If sender.text = FullIpponText And LabBannièreWinner.Visible = True Then
            LabClear_MouseDown(sender, e)
        Else
            IncrémentePoints(sender)
            IncrémentePoints(LabPTSRED)
        End If
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Blue mirror of the masked WA handler, adjusting LabMaskWABLUE and blue's total.
    ''' </summary>
    Private Sub LabMaskWABLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabMaskWABLUE.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then
            MsgBox("Lancez un match !") : Exit Sub
        End If
        If sender.mousebuttons = Windows.Forms.MouseButtons.Right And sender.text = "" Then Exit Sub
        If sender.text = FullIpponText And LabBannièreWinner.Visible = True Then
            LabClear_MouseDown(sender, e)
        Else
            IncrémentePoints(sender)
            IncrémentePoints(LabPTSBLUE)
        End If
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Reveals both masked WA labels, after which the part 3 chui handlers route WA marks to them.
    ''' </summary>
    Private Sub Label7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseDown
        LabMaskWARED.Visible = True
        LabMaskWABLUE.Visible = True
    End Sub

    Private Sub Label8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        LabMaskWABLUE.Visible = True
        LabMaskWARED.Visible = True
    End Sub

    ''' <summary>
    ''' Clear control. A left click saves and blanks the scores, and a right click restores them
    ''' from tabPts.
    ''' </summary>
    Private Sub LabClear_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabClear.MouseDown

        Dim FormDialogSauveTaz As New DialogTaz
        ' The banner, scrolling text and final label are hidden before the button is checked, so
        ' they stay hidden even when the dialog is cancelled.
        LabBannièreWinner.Visible = False
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False

        Dim reponse As MsgBoxResult

        Select Case sender.MouseButtons
            Case mousebuttons.Left
                ' Only a click on LabClear itself shows DialogTaz. Clicks forwarded from the mask
                ' labels skip the question.
                If sender.name = "LabClear" Then
                    FormDialogSauveTaz.ShowDialog()
                    reponse = FormDialogSauveTaz.DialogResult
                    ' The dialog's DialogResult is held in a MsgBoxResult. Cancel has the same
                    ' value in both enumerations, so a cancelled dialog leaves every score
                    ' untouched.
                    If reponse = MsgBoxResult.Cancel Then Exit Sub
                End If
                SauveAvantClear()
            ' A right click restores the last snapshot without saving the current scores first.
            Case mousebuttons.Right
                RestaureAprèsClear()
        End Select
    End Sub

    ''' <summary>
    ''' Resets the snapshot and the labels together: totals become "0" and every mark becomes empty.
    ''' In tabPts, 0–1 hold the totals, 2–9 ippon, 10–17 WA including masks, 18–23 shido and 24–29
    ''' chui, with red on even indices and blue on odd. The save and restore methods use the same
    ''' mapping.
    ''' </summary>
    Private Sub VidePoints()
        tabPts(0) = "0"
        LabPTSRED.Text = "0"
        tabPts(1) = "0"
        LabPTSBLUE.Text = "0"
        tabPts(2) = ""
        LabIpponREDPart1.Text = ""
        tabPts(3) = ""
        LabIpponBLUEPart1.Text = ""
        tabPts(4) = ""
        LabIpponREDPart2.Text = ""
        tabPts(5) = ""
        LabIpponBLUEPart2.Text = ""
        tabPts(6) = ""
        LabIppon2PTSREDPart3.Text = ""
        tabPts(7) = ""
        LabIppon2PTSBLUEPart3.Text = ""
        tabPts(8) = ""
        LabIppon3PTSREDPart3.Text = ""
        tabPts(9) = ""
        LabIppon3PTSBLUEPart3.Text = ""
        tabPts(10) = ""
        LabWAREDPart1.Text = ""
        tabPts(11) = ""
        LabWABLUEPart1.Text = ""
        tabPts(12) = ""
        LabWAREDPart2.Text = ""
        tabPts(13) = ""
        LabWABLUEPart2.Text = ""
        tabPts(14) = ""
        LabWAREDPart3.Text = ""
        tabPts(15) = ""
        LabWABLUEPart3.Text = ""
        tabPts(16) = ""
        LabMaskWARED.Text = ""
        tabPts(17) = ""
        LabMaskWABLUE.Text = ""
        tabPts(18) = ""
        LabShidoREDPart1.Text = ""
        tabPts(19) = ""
        LabShidoBLUEPart1.Text = ""
        tabPts(20) = ""
        LabShidoREDPart2.Text = ""
        tabPts(21) = ""
        LabShidoBLUEPart2.Text = ""
        tabPts(22) = ""
        LabShidoREDPart3.Text = ""
        tabPts(23) = ""
        LabShidoBLUEPart3.Text = ""
        tabPts(24) = ""
        LabChuiREDPart1.Text = ""
        tabPts(25) = ""
        LabChuiBLUEPart1.Text = ""
        tabPts(26) = ""
        LabChuiREDPart2.Text = ""
        tabPts(27) = ""
        LabChuiBLUEPart2.Text = ""
        tabPts(28) = ""
        LabChuiREDPart3.Text = ""
        tabPts(29) = ""
        LabChuiBLUEPart3.Text = ""
    End Sub

    Private Sub SauveAvantClear()
        ' The result box is reset before the early exit, so it is reset on every call.
        LabResult.Text = "0 / 0"
        ' When both totals read "0", nothing is copied or blanked. tabPts keeps the previous
        ' snapshot, and a later right-click brings that one back.
        If LabPTSRED.Text = "0" And LabPTSBLUE.Text = "0" Then Exit Sub
        tabPts(0) = LabPTSRED.Text
        LabPTSRED.Text = "0"
        tabPts(1) = LabPTSBLUE.Text
        LabPTSBLUE.Text = "0"
        tabPts(2) = LabIpponREDPart1.Text
        LabIpponREDPart1.Text = ""
        tabPts(3) = LabIpponBLUEPart1.Text
        LabIpponBLUEPart1.Text = ""
        tabPts(4) = LabIpponREDPart2.Text
        LabIpponREDPart2.Text = ""
        tabPts(5) = LabIpponBLUEPart2.Text
        LabIpponBLUEPart2.Text = ""
        tabPts(6) = LabIppon2PTSREDPart3.Text
        LabIppon2PTSREDPart3.Text = ""
        tabPts(7) = LabIppon2PTSBLUEPart3.Text
        LabIppon2PTSBLUEPart3.Text = ""
        tabPts(8) = LabIppon3PTSREDPart3.Text
        LabIppon3PTSREDPart3.Text = ""
        tabPts(9) = LabIppon3PTSBLUEPart3.Text
        LabIppon3PTSBLUEPart3.Text = ""
        tabPts(10) = LabWAREDPart1.Text
        LabWAREDPart1.Text = ""
        tabPts(11) = LabWABLUEPart1.Text
        LabWABLUEPart1.Text = ""
        tabPts(12) = LabWAREDPart2.Text
        LabWAREDPart2.Text = ""
        tabPts(13) = LabWABLUEPart2.Text
        LabWABLUEPart2.Text = ""
        tabPts(14) = LabWAREDPart3.Text
        LabWAREDPart3.Text = ""
        tabPts(15) = LabWABLUEPart3.Text
        LabWABLUEPart3.Text = ""
        tabPts(16) = LabMaskWARED.Text
        LabMaskWARED.Text = ""
        tabPts(17) = LabMaskWABLUE.Text
        LabMaskWABLUE.Text = ""
        tabPts(18) = LabShidoREDPart1.Text
        LabShidoREDPart1.Text = ""
        tabPts(19) = LabShidoBLUEPart1.Text
        LabShidoBLUEPart1.Text = ""
        tabPts(20) = LabShidoREDPart2.Text
        LabShidoREDPart2.Text = ""
        tabPts(21) = LabShidoBLUEPart2.Text
        LabShidoBLUEPart2.Text = ""
        tabPts(22) = LabShidoREDPart3.Text
        LabShidoREDPart3.Text = ""
        tabPts(23) = LabShidoBLUEPart3.Text
        LabShidoBLUEPart3.Text = ""
        tabPts(24) = LabChuiREDPart1.Text
        LabChuiREDPart1.Text = ""
        tabPts(25) = LabChuiBLUEPart1.Text
        LabChuiBLUEPart1.Text = ""
        tabPts(26) = LabChuiREDPart2.Text
        LabChuiREDPart2.Text = ""
        tabPts(27) = LabChuiBLUEPart2.Text
        LabChuiBLUEPart2.Text = ""
        tabPts(28) = LabChuiREDPart3.Text
        LabChuiREDPart3.Text = ""
        tabPts(29) = LabChuiBLUEPart3.Text
        LabChuiBLUEPart3.Text = ""
        ' The part and chui indicators are switched off only after a full save.
        EteintToutPart()
        EteintToutChui()
    End Sub

    ''' <summary>
    ''' Writes the snapshot back into the labels only. Indicators, LabResult and the team labels are
    ''' not recomputed here.
    ''' </summary>
    Private Sub RestaureAprèsClear()
        LabPTSRED.Text = tabPts(0)
        ' A blank stored total is shown as "0", so both totals always display a number.
        If LabPTSRED.Text = "" Then LabPTSRED.Text = "0"
        LabPTSBLUE.Text = tabPts(1)
        If LabPTSBLUE.Text = "" Then LabPTSBLUE.Text = "0"
        LabIpponREDPart1.Text = tabPts(2)
        LabIpponBLUEPart1.Text = tabPts(3)
        LabIpponREDPart2.Text = tabPts(4)
        LabIpponBLUEPart2.Text = tabPts(5)
        LabIppon2PTSREDPart3.Text = tabPts(6)
        LabIppon2PTSBLUEPart3.Text = tabPts(7)
        LabIppon3PTSREDPart3.Text = tabPts(8)
        LabIppon3PTSBLUEPart3.Text = tabPts(9)
        LabWAREDPart1.Text = tabPts(10)
        LabWABLUEPart1.Text = tabPts(11)
        LabWAREDPart2.Text = tabPts(12)
        LabWABLUEPart2.Text = tabPts(13)
        LabWAREDPart3.Text = tabPts(14)
        LabWABLUEPart3.Text = tabPts(15)
        LabMaskWARED.Text = tabPts(16)
        LabMaskWABLUE.Text = tabPts(17)
        LabShidoREDPart1.Text = tabPts(18)
        LabShidoBLUEPart1.Text = tabPts(19)
        LabShidoREDPart2.Text = tabPts(20)
        LabShidoBLUEPart2.Text = tabPts(21)
        LabShidoREDPart3.Text = tabPts(22)
        LabShidoBLUEPart3.Text = tabPts(23)
        LabChuiREDPart1.Text = tabPts(24)
        LabChuiBLUEPart1.Text = tabPts(25)
        LabChuiREDPart2.Text = tabPts(26)
        LabChuiBLUEPart2.Text = tabPts(27)
        LabChuiREDPart3.Text = tabPts(28)
        LabChuiBLUEPart3.Text = tabPts(29)
    End Sub

    Private Sub ContrôlePoints()
        RefaitTotaux()
        AfficheDansCaseResult()

        ' The ippon flags are only ever set to True in this method, so a part once seen with an
        ' ippon stays lit here. Part 3 counts either its 2-point or its 3-point ippon label.
        If Trim(LabIpponREDPart1.Text) <> "" Then boolIpponREDpart1 = True
        If Trim(LabIpponREDPart2.Text) <> "" Then boolIpponREDpart2 = True
        If Trim(LabIppon2PTSREDPart3.Text) <> "" Then boolIpponREDpart3 = True
        If Trim(LabIppon3PTSREDPart3.Text) <> "" Then boolIpponREDpart3 = True
        If Trim(LabIpponBLUEPart1.Text) <> "" Then boolIpponBLUEpart1 = True
        If Trim(LabIpponBLUEPart2.Text) <> "" Then boolIpponBLUEpart2 = True
        If Trim(LabIppon2PTSBLUEPart3.Text) <> "" Then boolIpponBLUEpart3 = True
        If Trim(LabIppon3PTSBLUEPart3.Text) <> "" Then boolIpponBLUEpart3 = True

        If boolIpponREDpart1 = True Then
            LabTémoinRedIP1.BackColor = coulActifTémoinPart
        Else
            LabTémoinRedIP1.BackColor = coulInActifTémoinRED
        End If
        If boolIpponREDpart2 = True Then
            LabTémoinRedIP2.BackColor = coulActifTémoinPart
        Else
            LabTémoinRedIP2.BackColor = coulInActifTémoinRED
        End If
        If boolIpponREDpart3 = True Then
            LabTémoinRedIP3.BackColor = coulActifTémoinPart
        Else
            LabTémoinRedIP3.BackColor = coulInActifTémoinRED
        End If
        If boolIpponBLUEpart1 = True Then
            LabTémoinBlueIP1.BackColor = coulActifTémoinPart
        Else
            LabTémoinBlueIP1.BackColor = coulInActifTémoinBLUE
        End If
        If boolIpponBLUEpart2 = True Then
            LabTémoinBlueIP2.BackColor = coulActifTémoinPart
        Else
            LabTémoinBlueIP2.BackColor = coulInActifTémoinBLUE
        End If
        If boolIpponBLUEpart3 = True Then
            LabTémoinBlueIP3.BackColor = coulActifTémoinPart
        Else
            LabTémoinBlueIP3.BackColor = coulInActifTémoinBLUE
        End If

        ' Comparing True with the And of three flags selects a side only when all three parts hold
        ' an ippon. Red is tested first, so blue's full ippon is examined only when red has none.
        Dim pts_actif_rouge As Boolean = True
        ' Vérifie si match fini par IPPON rouge
        If pts_actif_rouge = (boolIpponREDpart1 And boolIpponREDpart2 And boolIpponREDpart3) Then
            ' Adds one to red's full-ippon count before adjusting the team score.
            Lab_nb_FI_R.Text = Val(Lab_nb_FI_R.Text) + 1
            ' on n'admet pas que la puissance RED monte jusqu'à plus de 50, même à titre d'erreur de saisie
            If Val(LabPTSRED.Text) > 50 Then
            Else
                ' Red's bout points are replaced by a flat 50 in the team total. For example, a
                ' team total of 30 with red at 12 gives 30 − 12 + 50 = 68.
                Lab_nb_PTS_R.Text = Val(Lab_nb_PTS_R.Text) - Val(LabPTSRED.Text)
                Lab_nb_PTS_R.Text = Val(Lab_nb_PTS_R.Text) + 50  ' ajouter PTS
            End If
            ' Blue's bout points are taken back out of blue's team total.
            Lab_nb_PTS_B.Text = Val(Lab_nb_PTS_B.Text) - Val(LabPTSBLUE.Text)
            DonneFullRed()
        ElseIf pts_actif_rouge = (boolIpponBLUEpart1 And boolIpponBLUEpart2 And boolIpponBLUEpart3) Then
            ' Blue full ippon: same steps as for red, with the 50-point swap applied to blue and
            ' red's bout points removed.
            Lab_nb_FI_B.Text = Val(Lab_nb_FI_B.Text) + 1
            ' on n'admet pas que la puissance BLUE monte jusqu'à plus de 50, même à titre d'erreur de saisie
            If Val(LabPTSBLUE.Text) > 50 Then
            Else
                Lab_nb_PTS_B.Text = Val(Lab_nb_PTS_B.Text) - Val(LabPTSBLUE.Text)
                Lab_nb_PTS_B.Text = Val(Lab_nb_PTS_B.Text) + 50  ' ajouter PTS
            End If
            Lab_nb_PTS_R.Text = Val(Lab_nb_PTS_R.Text) - Val(LabPTSRED.Text)
            DonneFullBlue()
        Else    ' aucun full ippon allumé
            ' Without a full ippon on either side, the winner banner is hidden.
            LabBannièreWinner.Visible = False
        End If

        ' Val reads an empty chui label as 0, so each total counts the chuis entered across the
        ' three parts.
        TotalChuisRed = CInt(Val(LabChuiREDPart1.Text)) + CInt(Val(LabChuiREDPart2.Text)) + CInt(Val(LabChuiREDPart3.Text))
        TotalChuisBlue = CInt(Val(LabChuiBLUEPart1.Text)) + CInt(Val(LabChuiBLUEPart2.Text)) + CInt(Val(LabChuiBLUEPart3.Text))

        ' A negative total matches no Case and leaves the indicators as they are.
        Select Case TotalChuisRed
            Case 0
                LabTémoinRedChui1.BackColor = coulInActifTémoinRED
                LabTémoinRedChui2.BackColor = coulInActifTémoinRED

            Case 1
                LabTémoinRedChui1.BackColor = coulActifTémoinChui
                ' With one chui, the second chui slot is handed to EteintAllumeChuiRed with
                ' Eteint.
                EteintAllumeChuiRed(Eteint, 2)

            Case Is > 1
                LabTémoinRedChui1.BackColor = coulActifTémoinChui
                LabTémoinRedChui2.BackColor = coulActifTémoinChui
                ' Two or more red chuis end the bout for blue. The chrono is stopped, both chui
                ' slots are lit and both masks are revealed.
                StoppeChronoMain()
                EteintAllumeChuiRed(Allume, 1)
                EteintAllumeChuiRed(Allume, 2)
                LabMaskWARED.Visible = True
                LabMaskWABLUE.Visible = True
                ' Blue's mask text is kept in its Tag.
                LabMaskWABLUE.Tag = LabMaskWABLUE.Text
                ' Team crediting runs before the bout totals are rewritten, because it reads
                ' LabPTSRED and LabPTSBLUE.
                Crédite_14pts_à_B_dans_Team()
                ' Blue's bout points are raised to at least 14 and red's set to 0, so the result
                ' reads, for example, "14 / 0H".
                If Val(LabPTSBLUE.Text) < 14 Then LabPTSBLUE.Text = "14"
                LabPTSRED.Text = "0"
                DonneVictBlue()
                LabResult.Text = LabPTSBLUE.Text + " / " + "0H"
                ' EnrichitTicketFight receives a temporary Control carrying the name
                ' LabHansokuRED, which is disposed right after the call.
                Dim sender As New System.Windows.Forms.Control
                sender.Name = "LabHansokuRED"
                EnrichitTicketFight(sender)
                sender.Dispose()
        End Select

        ' Blue mirror of the chui check. Both Select blocks run on every call, so each side can
        ' trigger its own outcome in the same pass.
        Select Case TotalChuisBlue
            Case 0
                LabTémoinBlueChui1.BackColor = coulInActifTémoinBLUE
                LabTémoinBlueChui2.BackColor = coulInActifTémoinBLUE

            Case 1
                LabTémoinBlueChui1.BackColor = coulActifTémoinChui
                EteintAllumeChuiBlue(Eteint, 2)

            Case Is > 1
                LabTémoinBlueChui1.BackColor = coulActifTémoinChui
                LabTémoinBlueChui2.BackColor = coulActifTémoinChui
                StoppeChronoMain()
                EteintAllumeChuiBlue(Allume, 1)
                EteintAllumeChuiBlue(Allume, 2)
                LabMaskWARED.Visible = True
                LabMaskWABLUE.Visible = True
                ' Red's mask text is kept in its Tag.
                LabMaskWARED.Tag = LabMaskWARED.Text
                Crédite_14pts_à_R_dans_Team()
                If Val(LabPTSRED.Text) < 14 Then LabPTSRED.Text = "14"
                LabPTSBLUE.Text = "0"
                DonneVictRed()
                LabResult.Text = LabPTSRED.Text + " / " + "0H"
                Dim sender As New System.Windows.Forms.Control
                sender.Name = "LabHansokuBLUE"
                EnrichitTicketFight(sender)
                sender.Dispose()
        End Select
        ' A mask holding "0" is shown blank, and a blank total is shown as "0".
        If LabMaskWARED.Text = "0" Then LabMaskWARED.Text = ""
        If LabMaskWABLUE.Text = "0" Then LabMaskWABLUE.Text = ""
        If LabPTSRED.Text = "" Then LabPTSRED.Text = "0"
        If LabPTSBLUE.Text = "" Then LabPTSBLUE.Text = "0"
        ' The team result is stored in PanelTeam.Tag first, because the tooltip is set from that
        ' Tag.
        Met_Result_Team_dans_Panel_Team_Tag()
        MestoolTip.SetToolTip(PanelTeam, PanelTeam.Tag)

    End Sub

    ''' <summary>
    ''' Gives red's team 14 in place of red's bout points, unless red already has more than 14. Red
    ''' at 5 with a team total of 20 gives 20 − 5 + 14 = 29. Blue's bout points leave blue's team
    ''' total: a team total of 10 with blue at 3 becomes 7.
    ''' </summary>
    Private Sub Crédite_14pts_à_R_dans_Team()
        If Val(LabPTSRED.Text) > 14 Then
        Else
            Lab_nb_PTS_R.Text = Val(Lab_nb_PTS_R.Text) - Val(LabPTSRED.Text)
            Lab_nb_PTS_R.Text = Val(Lab_nb_PTS_R.Text) + 14  ' ajouter PTS
        End If
        Lab_nb_PTS_B.Text = Val(Lab_nb_PTS_B.Text) - Val(LabPTSBLUE.Text)

    End Sub

End Class
