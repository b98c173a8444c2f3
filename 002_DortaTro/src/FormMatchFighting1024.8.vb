' Handles the score-board clicks of the match form. The two mask labels add points, and the clear
' label either snapshots and blanks the board or restores it. ContrôlePoints then re-derives the
' witness colours, chui penalties and winner from the label texts. The board's state lives in the
' labels' Text and is mirrored into the shared tabPts array by Sauve, SauveAvantClear and
' VidePoints, which all use one index layout: 0-1 totals, 2-9 ippon, 10-15 WA, 16-17 masks, 18-23
' shido and 24-29 chui, with red on even indices and blue on odd ones. RestaureAprèsClear reads
' that layout back and must end with ContrôlePoints so that the indicators and banner match the
' restored texts. Victory routines stop the main chrono, force the scores, show LabBannièreWinner
' and write LabResult; the full-ippon ones also append to chTicketTestRetB.
Imports VB = Microsoft.VisualBasic

Partial Public Class FormMatchFighting1024
	Inherits System.Windows.Forms.Form

    Private Sub LabMaskWARED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabMaskWARED.MouseDown
        ' Control.MouseButtons, read late-bound through sender, is the shared set of buttons
        ' currently held, so a right click on a mask that shows no score does nothing. VB's And
        ' evaluates both sides of the test.
        If sender.mousebuttons = Windows.Forms.MouseButtons.Right And sender.text = "" Then Exit Sub

        ' A mask reading 50 while the winner banner is up is treated as a click on the clear
        ' label. Because sender is not named LabClear, no confirmation dialog appears: a left
        ' click clears and a right click restores.
        If sender.text = "50" And LabBannièreWinner.Visible Then
            LabClear_MouseDown(sender, e)
        Else
            ' Otherwise IncrémentePoints is applied first to the clicked mask and then to red's
            ' total label, so both labels go through the same step on each click.
            IncrémentePoints(sender)
            IncrémentePoints(LabPTSRED)
        End If
    End Sub

    Private Sub LabMaskWABLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabMaskWABLUE.MouseDown
        If sender.mousebuttons = Windows.Forms.MouseButtons.Right And sender.text = "" Then Exit Sub

        ' Same rule as the red mask: 50 with the banner visible forwards to the clear handler
        ' without a dialog.
        If sender.text = "50" And LabBannièreWinner.Visible Then
            LabClear_MouseDown(sender, e)
        Else
            ' The blue mask and blue's total go through IncrémentePoints in that order.
            IncrémentePoints(sender)
            IncrémentePoints(LabPTSBLUE)
        End If
    End Sub

    ''' <summary>
    ''' A left click shows both masks and a right click hides both; the two masks always change
    ''' visibility together here.
    ''' </summary>
    Private Sub Label7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseDown
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                LabMaskWARED.Visible = True
                LabMaskWABLUE.Visible = True
            Case Windows.Forms.MouseButtons.Right
                LabMaskWARED.Visible = False
                LabMaskWABLUE.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Same behaviour as Label7_MouseDown: a left click shows both masks and a right click hides
    ''' both.
    ''' </summary>
    Private Sub Label8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                LabMaskWABLUE.Visible = True
                LabMaskWARED.Visible = True
            Case Windows.Forms.MouseButtons.Right
                LabMaskWABLUE.Visible = False
                LabMaskWARED.Visible = False
        End Select
    End Sub

    Private Sub LabClear_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabClear.MouseDown
        ' The banner is hidden before a confirmed clear or a restore. A restore therefore starts without
        ' it, and ContrôlePoints shows it again only if the restored score calls for it.

        Select Case sender.MouseButtons
            Case Windows.Forms.MouseButtons.Left
                ' Only a click on the clear label itself asks for confirmation; calls forwarded
                ' from the mask handlers go straight to clearing.
                If sender.name = "LabClear" Then
                    Using DLGClearTaz As New DialogTaz
                        'Chargement du dialogue de confirmation
                        DLGClearTaz.ShowDialog()
                        ' DialogResult.Cancel and MsgBoxResult.Cancel share the value 2, so this
                        ' comparison detects the cancel button. Using disposes the dialog even
                        ' when Exit Sub leaves early.
                        Dim retourDlgTaz As MsgBoxResult = DLGClearTaz.DialogResult
                        If retourDlgTaz = MsgBoxResult.Cancel Then
                            Exit Sub
                        End If
                    End Using
                End If
                ' Banner, final text and the TexteDéfileTexteFinales component are turned off
                ' before the snapshot, so the cleared board shows no leftover result.
                LabBannièreWinner.Visible = False
                TexteDéfileTexteFinales.Enabled = False
                LabFinale.Visible = False

                '18/02/2007 : Sauvegarde l'état actuel du match
                Dim tabH() As String
                Dim chBufH As String
                ' Keeps only the first twelve $-separated fields of the ticket, each followed by
                ' $. For example, "a$b$...$l$x$y$" becomes "a$b$...$l$". The ticket needs at least
                ' twelve fields, or tabH(11) throws IndexOutOfRangeException.
                tabH = Split(chTicketTestRetB, "$")

                chBufH = tabH(0) & "$" & tabH(1) & "$" & tabH(2) & "$" & tabH(3) & "$" & tabH(4) & "$" & tabH(5) & "$" & tabH(6) & "$" & tabH(7) & "$" & tabH(8) & "$" & tabH(9) & "$" & tabH(10) & "$" & tabH(11) & "$"

                chTicketTestRetB = chBufH
                '15/03/2008 : Sauvegarde avant clear
                SauveAvantClear()
            ' A right click restores the last snapshot in tabPts with no dialog; the banner is
            ' hidden first and may be shown again by ContrôlePoints.
            Case Windows.Forms.MouseButtons.Right
                LabBannièreWinner.Visible = False
                TexteDéfileTexteFinales.Enabled = False
                LabFinale.Visible = False
                RestaureAprèsClear() 'Restauration de la situation avant "clear"
        End Select
    End Sub
    ''' <summary>
    ''' Resets the snapshot and the board together, using the same index layout as Sauve. Totals
    ''' become "0" rather than "" so that the "0" comparisons in Sauve and SauveAvantClear see a
    ''' zero score.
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
    ''' <summary>
    ''' Copies the board into tabPts without blanking any label, then switches off the part and chui
    ''' indicators through EteintToutPart and EteintToutChui. LabResult is reset first, even when
    ''' the early exit leaves tabPts unchanged.
    ''' </summary>
    Private Sub Sauve()
        LabResult.Text = "0 / 0"
        ' A 0-0 board is not stored, so the previous snapshot in tabPts survives.
        If LabPTSRED.Text = "0" And LabPTSBLUE.Text = "0" Then
            Exit Sub
        End If

        tabPts(0) = LabPTSRED.Text
        tabPts(1) = LabPTSBLUE.Text
        tabPts(2) = LabIpponREDPart1.Text
        tabPts(3) = LabIpponBLUEPart1.Text
        tabPts(4) = LabIpponREDPart2.Text
        tabPts(5) = LabIpponBLUEPart2.Text
        tabPts(6) = LabIppon2PTSREDPart3.Text
        tabPts(7) = LabIppon2PTSBLUEPart3.Text
        tabPts(8) = LabIppon3PTSREDPart3.Text
        tabPts(9) = LabIppon3PTSBLUEPart3.Text
        tabPts(10) = LabWAREDPart1.Text
        tabPts(11) = LabWABLUEPart1.Text
        tabPts(12) = LabWAREDPart2.Text
        tabPts(13) = LabWABLUEPart2.Text
        tabPts(14) = LabWAREDPart3.Text
        tabPts(15) = LabWABLUEPart3.Text
        tabPts(16) = LabMaskWARED.Text
        tabPts(17) = LabMaskWABLUE.Text
        tabPts(18) = LabShidoREDPart1.Text
        tabPts(19) = LabShidoBLUEPart1.Text
        tabPts(20) = LabShidoREDPart2.Text
        tabPts(21) = LabShidoBLUEPart2.Text
        tabPts(22) = LabShidoREDPart3.Text
        tabPts(23) = LabShidoBLUEPart3.Text
        tabPts(24) = LabChuiREDPart1.Text
        tabPts(25) = LabChuiBLUEPart1.Text
        tabPts(26) = LabChuiREDPart2.Text
        tabPts(27) = LabChuiBLUEPart2.Text
        tabPts(28) = LabChuiREDPart3.Text
        tabPts(29) = LabChuiBLUEPart3.Text
        EteintToutPart()
        EteintToutChui()

    End Sub
    ''' <summary>
    ''' Works like Sauve but blanks each label right after copying it, so the snapshot holds what
    ''' was shown and the board is left empty. Totals go to "0" and every other label to "".
    ''' </summary>
    Private Sub SauveAvantClear()
        LabResult.Text = "0 / 0"
        ' With both totals at "0", nothing is copied or cleared. A later right-click restore then
        ' brings back the older snapshot still in tabPts rather than this board.
        If LabPTSRED.Text = "0" And LabPTSBLUE.Text = "0" Then
            Exit Sub
        End If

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
        EteintToutPart()
        EteintToutChui()


    End Sub
    ''' <summary>
    ''' Writes tabPts back to the labels in the layout SauveAvantClear used. An empty total becomes
    ''' "0" so the board never shows a blank score.
    ''' </summary>
    Private Sub RestaureAprèsClear()
        LabPTSRED.Text = tabPts(0)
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
        ' Re-checks the restored texts, which recomputes totals, redraws the witnesses and may
        ' show the banner again.
        ContrôlePoints()
    End Sub
    ''' <summary>
    ''' Recomputes totals and the result box, lights one ippon witness per part and per side, and
    ''' picks a full-ippon winner. It then counts chui, and two or more chui for one side hands
    ''' victory to the other.
    ''' </summary>
    Private Sub ContrôlePoints()
        Dim Red1er As Boolean = False
        Dim Red2ème As Boolean = False
        Dim Red3ème As Boolean = False
        Dim Blue1er As Boolean = False
        Dim Blue2ème As Boolean = False
        Dim Blue3ème As Boolean = False

        RefaitTotaux()
        AfficheDansCaseResult()
        ' Part 3 has two ippon labels (2-point and 3-point), and text in either one marks the part
        ' as won.
        If Trim(LabIpponREDPart1.Text) <> "" Then Red1er = True
        If Trim(LabIpponREDPart2.Text) <> "" Then Red2ème = True
        If Trim(LabIppon2PTSREDPart3.Text) <> "" Then Red3ème = True
        If Trim(LabIppon3PTSREDPart3.Text) <> "" Then Red3ème = True

        If Trim(LabIpponBLUEPart1.Text) <> "" Then Blue1er = True
        If Trim(LabIpponBLUEPart2.Text) <> "" Then Blue2ème = True
        If Trim(LabIppon2PTSBLUEPart3.Text) <> "" Then Blue3ème = True
        If Trim(LabIppon3PTSBLUEPart3.Text) <> "" Then Blue3ème = True
        If Red1er Then LabTémoinRedIP1.BackColor = coulActifTémoinPart Else LabTémoinRedIP1.BackColor = coulInActifTémoinRED
        If Red2ème Then LabTémoinRedIP2.BackColor = coulActifTémoinPart Else LabTémoinRedIP2.BackColor = coulInActifTémoinRED
        If Red3ème Then LabTémoinRedIP3.BackColor = coulActifTémoinPart Else LabTémoinRedIP3.BackColor = coulInActifTémoinRED

        If Blue1er Then LabTémoinBlueIP1.BackColor = coulActifTémoinPart Else LabTémoinBlueIP1.BackColor = coulInActifTémoinBLUE
        If Blue2ème Then LabTémoinBlueIP2.BackColor = coulActifTémoinPart Else LabTémoinBlueIP2.BackColor = coulInActifTémoinBLUE
        If Blue3ème Then LabTémoinBlueIP3.BackColor = coulActifTémoinPart Else LabTémoinBlueIP3.BackColor = coulInActifTémoinBLUE

        ' Select Case True takes the first true case, so red's full ippon is checked before
        ' blue's. Any other state hides the banner.
        Select Case True
            Case Red1er And Red2ème And Red3ème
                DonneFullRed()
            Case Blue1er And Blue2ème And Blue3ème
                DonneFullBlue()
            Case Else
                LabBannièreWinner.Visible = False
        End Select
        '////////////// 12/12/2008 : NBR CHUI
        Dim nbrChuiBlue As Integer
        Dim nbrChuiRed As Integer
        ' Val turns an empty label into 0. For example, red chui "1", "1" and "" gives nbrChuiRed
        ' = 2, which reaches the Case Is > 1 branch.
        nbrChuiRed = CInt(Val(LabChuiREDPart1.Text)) + CInt(Val(LabChuiREDPart2.Text)) + CInt(Val(LabChuiREDPart3.Text))
        nbrChuiBlue = CInt(Val(LabChuiBLUEPart1.Text)) + CInt(Val(LabChuiBLUEPart2.Text)) + CInt(Val(LabChuiBLUEPart3.Text))
        ' A count of 0 or 1 only sets the witnesses; a negative count matches no case and leaves
        ' them unchanged.
        Select Case nbrChuiRed
            Case 0
                LabTémoinRedChui1.BackColor = coulInActifTémoinRED
                LabTémoinRedChui2.BackColor = coulInActifTémoinRED
            Case 1
                LabTémoinRedChui1.BackColor = coulActifTémoinChui
                EteintAllumeChuiRed(Eteint, 2)
            Case Is > 1
                LabTémoinRedChui1.BackColor = coulActifTémoinChui
                LabTémoinRedChui2.BackColor = coulActifTémoinChui
                ' With two or more red chui the chrono stops, blue's total is raised to at least
                ' 50 (a higher score is kept) and red's is set to 0. LabResult written by
                ' DonneVictBlue is then overwritten with the "0H" form.
                StoppeChronoMain()
                EteintAllumeChuiRed(Allume, 1)
                EteintAllumeChuiRed(Allume, 2)
                LabMaskWARED.Visible = True
                LabMaskWABLUE.Visible = True
                ' Blue's mask text is stored in its Tag before the totals change.
                LabMaskWABLUE.Tag = LabMaskWABLUE.Text
                If Val(LabPTSBLUE.Text) < 50 Then LabPTSBLUE.Text = "50"
                LabPTSRED.Text = "0"
                DonneVictBlue()
                LabResult.Text = LabPTSBLUE.Text & " / 0H"
                ' A throwaway Control carries only the name LabHansokuRED into EnrichitTicketFight
                ' and is disposed right after the call.
                Dim la As New Control
                la.Name = "LabHansokuRED"
                EnrichitTicketFight(la)
                la.Dispose()
        End Select
        ' Blue is handled after red, so if both sides reach two chui, this block runs last. Its
        ' red victory, scores and LabResult overwrite those set above.
        Select Case nbrChuiBlue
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
                LabMaskWARED.Tag = LabMaskWARED.Text
                If Val(LabPTSRED.Text) < 50 Then LabPTSRED.Text = "50"
                LabPTSBLUE.Text = "0"
                DonneVictRed()
                LabResult.Text = LabPTSRED.Text & " / 0H"
                Dim la As New Control
                la.Name = "LabHansokuBLUE"
                EnrichitTicketFight(la)
                la.Dispose()
        End Select
        ' Final normalisation: masks show blank instead of "0", and totals show "0" instead of
        ' blank.
        If LabMaskWARED.Text = "0" Then LabMaskWARED.Text = ""
        If LabMaskWABLUE.Text = "0" Then LabMaskWABLUE.Text = ""
        If LabPTSRED.Text = "" Then LabPTSRED.Text = "0"
        If LabPTSBLUE.Text = "" Then LabPTSBLUE.Text = "0"
    End Sub
    ''' <summary>
    ''' Shows a yellow banner in red's colour, built from language entries 56 and 162. LabResult
    ''' puts the winner's score first, e.g. "50 / 0".
    ''' </summary>
    Private Sub DonneVictRed()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATRED

        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(162)

        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & " / " & LabPTSBLUE.Text
    End Sub
    ''' <summary>
    ''' Mirror of DonneVictRed using entry 163 and blue's colour. LabResult puts blue's score first.
    ''' </summary>
    Private Sub DonneVictBlue()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE

        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(163)

        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & " / " & LabPTSRED.Text
    End Sub
    Private Sub DonneFullRed()
        Dim strTempsUtilisé As String
        ' Time used is FightTempsCombat minus the seconds chMSStoSSint reads from the chrono; for
        ' example, 180 - 80 = 100 is passed to intSStoMSSch. If the chrono holds more than the
        ' fight length, the banner carries no time.
        If FightTempsCombat >= chMSStoSSint(LabChronoMAIN.Text) Then
            strTempsUtilisé = intSStoMSSch(FightTempsCombat - chMSStoSSint(LabChronoMAIN.Text))
        Else
            strTempsUtilisé = ""
        End If

        ' The time is read before the chrono is stopped.
        StoppeChronoMain()

        ' A red score of 14 or less (an empty label counts as 0) is raised to 50, while anything
        ' above 14 stays as it is. Blue always drops to 0.
        If CInt(Val(LabPTSRED.Text)) <= 14 Then LabPTSRED.Text = "50"
        LabPTSBLUE.Text = "0"

        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATRED

        LabBannièreWinner.Text = "FULL IPPON " & TabLangCur(162) & "  " & strTempsUtilisé

        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        ' Produces, e.g., "50FI / 0". The ticket then gains the elapsed time followed by an
        ' upper-case Z for red.
        LabResult.Text = LabPTSRED.Text & "FI / " & LabPTSBLUE.Text
        'Sauvegarde : Ticket
        chTicketTestRetB = chTicketTestRetB & str_MSS_TempsEcoulé() & "Z"
        'Sauvegarde : Fin
        Refresh()   ' 18/12/2008
        ' Refresh just above forces the banner to paint before SonFinTemps is called.
        SonFinTemps()
    End Sub
    ''' <summary>
    ''' Mirror of DonneFullRed for blue, with the same time calculation and the 14-point threshold.
    ''' </summary>
    Private Sub DonneFullBlue()
        Dim strTempsUtilisé As String
        If FightTempsCombat >= chMSStoSSint(LabChronoMAIN.Text) Then
            strTempsUtilisé = intSStoMSSch(FightTempsCombat - chMSStoSSint(LabChronoMAIN.Text))
        Else
            strTempsUtilisé = ""
        End If
        StoppeChronoMain()
        LabPTSRED.Text = "0"
        ' Blue at 14 or less becomes 50, and red is set to 0; running the pair twice leaves the
        ' same result.
        If CInt(Val(LabPTSBLUE.Text)) <= 14 Then LabPTSBLUE.Text = "50"
        LabPTSRED.Text = "0"
        If CInt(Val(LabPTSBLUE.Text)) <= 14 Then LabPTSBLUE.Text = "50"

        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE

        LabBannièreWinner.Text = "FULL IPPON " & TabLangCur(163) & "  " & strTempsUtilisé

        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        ' Produces, e.g., "50FI / 0"; blue's ticket mark is a lower-case z, which keeps it apart
        ' from red's Z.
        LabResult.Text = LabPTSBLUE.Text & "FI / " & LabPTSRED.Text
        'Sauvegarde : Ticket
        chTicketTestRetB = chTicketTestRetB & str_MSS_TempsEcoulé() & "z" 'ok 22/01/2010
        'Sauvegarde : Fin
        Refresh()

        SonFinTemps()

    End Sub

    ''' <summary>
    ''' Any running immobilisation timer is passed to SonoMamaBlue or SonoMamaRed before the main
    ''' timer stops. ChronoMainStoppé records the stop, and the chrono text takes the system Control
    ''' colour.
    ''' </summary>
    Private Sub StoppeChronoMain()
        If ImmobBlueTimer.Enabled = True Then SonoMamaBlue()
        If ImmobRougeTimer.Enabled = True Then SonoMamaRed()
        MainTimer.Enabled = False
        MainTimer.Stop()
        ChronoMainStoppé = True
        LabChronoMAIN.ForeColor = System.Drawing.SystemColors.Control
    End Sub

    ''' <summary>
    ''' Same stop as StoppeChronoMain, but the immobilisation timers are left untouched.
    ''' </summary>
    Private Sub StoppeChronoMainCourt()
        MainTimer.Enabled = False
        MainTimer.Stop()
        ChronoMainStoppé = True
        LabChronoMAIN.ForeColor = System.Drawing.SystemColors.Control
    End Sub

    ''' <summary>
    ''' Red victory with language entry 131 added to the banner; LabResult gets NPAR after red's
    ''' score, e.g. "3NPAR / 1".
    ''' </summary>
    Private Sub DonneVictRedNBPART()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATRED

        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(162) & "  " & TabLangCur(131)

        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSRED.Text & "NPAR / " & LabPTSBLUE.Text
    End Sub
    ''' <summary>
    ''' Blue counterpart of DonneVictRedNBPART, with blue's score first in LabResult.
    ''' </summary>
    Private Sub DonneVictBlueNBPART()
        LabBannièreWinner.BackColor = Color.Yellow
        LabBannièreWinner.ForeColor = coulCOMBATBLUE

        LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(163) & "  " & TabLangCur(131)

        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
        LabResult.Text = LabPTSBLUE.Text & "NPAR / " & LabPTSRED.Text
    End Sub

End Class
