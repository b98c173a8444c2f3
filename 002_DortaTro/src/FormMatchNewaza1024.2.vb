' Keeps the match scoreboard of this form in step with its counters, sets it aside and brings it
' back around a clear, and turns the final board into a result record when the form closes. A left
' click on the clear label copies the labels into the tabPts slots and clears the board, and a
' right click writes those slots back to the labels and counters. On close, the winner and loser
' names and points go into the shared result fields, and the board is packed into a fixed-width
' string stored in a gTab slot. RemetMiniPanelSauvé reads that slot back. ContrôlePoints redraws
' the shido lights and advantage bars after the board changes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class FormMatchNewaza1024
    Inherits System.Windows.Forms.Form

    Private WithEvents LabPts3Red As System.Windows.Forms.Label
    Private WithEvents LabPts4Red As System.Windows.Forms.Label

#Region "Panel Team (maj and restaure)"

    ''' <summary>
    ''' Each team total is the base kept from earlier bouts plus the points of the bout shown now.
    ''' For example, a red base of 5 with LabPTSRED showing "3" puts 8 in Lab_nb_PTS_R.
    ''' </summary>
    Private Sub Met_à_jour_scoreTeam_plus_total_actuel()
        Lab_nb_PTS_R.Text = int_ScoreDernier_combat_R + CInt(LabPTSRED.Text)
        Lab_nb_PTS_B.Text = int_ScoreDernier_combat_B + CInt(LabPTSBLUE.Text)
    End Sub

    ''' <summary>
    ''' Makes the shown team totals the new base. The bout labels must go back to zero before the
    ''' next total update, or their points are added again: a base of 8 with "3" still showing gives
    ''' 11.
    ''' </summary>
    Private Sub Valide_Scores_précédents()
        int_ScoreDernier_combat_R = CInt(Lab_nb_PTS_R.Text)
        int_ScoreDernier_combat_B = CInt(Lab_nb_PTS_B.Text)
    End Sub

    ''' <summary>
    ''' Keeps the team wins and points labels as text, so that Restaure_V_FI_PTS can put back
    ''' exactly what was shown.
    ''' </summary>
    Private Sub Save_V_FI_PTS()

        Save_V_R = Lab_nb_V_R.Text
        Save_PTS_R = Lab_nb_PTS_R.Text
        Save_V_B = Lab_nb_V_B.Text
        Save_PTS_B = Lab_nb_PTS_B.Text
    End Sub

    Private Sub Restaure_V_FI_PTS()
        Lab_nb_V_R.Text = Save_V_R
        Lab_nb_PTS_R.Text = Save_PTS_R
        Lab_nb_V_B.Text = Save_V_B
        Lab_nb_PTS_B.Text = Save_PTS_B
    End Sub

#End Region

#Region "Clear et Restore : evènements"

    ''' <summary>
    ''' Sets aside the whole board in tabPts and then clears it. RestaureAprèsClear reads the same
    ''' slot numbers, so both methods must change together.
    ''' </summary>
    Private Sub SauveAvantClear()
        'pour éviter un CLEAR inutile en changeant d'onglet quand aucun score
        LabResult.Text = "0 / 0"
        ' Val reads the shido panel text "Shido" as 0. A board with only the default texts
        ' therefore counts as empty, and the earlier snapshot in tabPts is kept.
        If LabPTSRED.Text = "0" And LabPTSBLUE.Text = "0" And
        LabIndicNBAVBlue.Text = "0" And LabIndicNBAVRed.Text = "0" And
        Val(LabShidoBluePanel.Text) = 0 And Val(LabShidoRedPanel.Text) = 0 Then Exit Sub

        tabPts(0) = LabPTSRED.Text
        tabPts(1) = LabPTSBLUE.Text
        ' The winner banner is stored as "1" or "0" text, and the restore compares against "1".
        If LabBannièreWinner.Visible = True Then tabPts(2) = "1" Else tabPts(2) = "0"
        tabPts(3) = LabShidoBluePanel.Text
        tabPts(4) = LabShidoRedPanel.Text
        tabPts(6) = LabPTSBLUE.Text
        tabPts(7) = LabPTSRED.Text
        tabPts(8) = LabPts1Blue.Text
        tabPts(9) = LabPts2Blue.Text
        tabPts(10) = LabPts3Blue.Text
        tabPts(11) = LabPts4Blue.Text
        tabPts(12) = LabPts5Blue.Text
        ' A black Ippon label means no ippon and is stored as "0". Any other back color is stored
        ' as "1".
        If LabIpponBlue.BackColor = Color.Black Then tabPts(13) = "0" Else tabPts(13) = "1"

        tabPts(14) = LabPts1Red.Text
        tabPts(15) = LabPts2Red.Text
        tabPts(16) = LabPts3Red.Text
        tabPts(17) = LabPts4Red.Text
        tabPts(18) = LabPts5Red.Text

        If LabIpponRed.BackColor = Color.Black Then tabPts(19) = "0" Else tabPts(19) = "1"

        tabPts(20) = LabIndicNBAVBlue.Text
        tabPts(21) = LabIndicNBAVRed.Text
        ' The lit shido counts and advantage counters are kept as numbers converted to text. They
        ' have no label of their own to read back from.
        tabPts(22) = Val(intShidosBlueAllumés)
        tabPts(23) = Val(intShidosRedAllumés)

        tabPts(24) = Val(intCompteAVBlue)
        tabPts(25) = Val(intCompteAVRed)
        ' Clear runs only after every slot is filled, so a later right click finds a complete
        ' snapshot.
        Clear()

    End Sub

    ''' <summary>
    ''' Writes the tabPts snapshot back into the labels and counters, and then recomputes the lights
    ''' and the result line.
    ''' </summary>
    Private Sub RestaureAprèsClear()

        ' When both saved totals read as 0, as after a board with only shidos, nothing is restored
        ' and the board is cleared again.
        If Val(tabPts(0)) = 0 And Val(tabPts(1)) = 0 Then
            Clear()

        Else
            If Val(tabPts(0)) = 0 Then
              LabPTSRED.Text = "0"
            Else
              LabPTSRED.Text = tabPts(0)
            End If
            If Val(tabPts(1)) = 0 Then
              LabPTSBLUE.Text = "0"
            Else
              LabPTSBLUE.Text = tabPts(1)
            End If

            ' The score counters are rebuilt from the saved totals, so that later point changes
            ' start from the restored values.
            intComptePTSBlue = Val(tabPts(1))
            intComptePTSRed = Val(tabPts(0))

            If tabPts(2) = "1" Then LabBannièreWinner.Visible = True Else LabBannièreWinner.Visible = False

            LabShidoBluePanel.Text = tabPts(3)
            LabShidoRedPanel.Text = tabPts(4)
            LabPTSBLUE.Text = tabPts(6)
            LabPTSRED.Text = tabPts(7)

            LabPts1Blue.Text = tabPts(8)
            LabPts2Blue.Text = tabPts(9)
            LabPts3Blue.Text = tabPts(10)
            LabPts4Blue.Text = tabPts(11)
            LabPts5Blue.Text = tabPts(12)

            ' A saved flag of 0 gives a black Ippon label. Any other value gives red, the color
            ' the close handler treats as an ippon.
            If Val(tabPts(13)) = 0 Then LabIpponBlue.BackColor = Color.Black Else LabIpponBlue.BackColor = Color.Red

            LabPts1Red.Text = tabPts(14)
            LabPts2Red.Text = tabPts(15)
            LabPts3Red.Text = tabPts(16)
            LabPts4Red.Text = tabPts(17)
            LabPts5Red.Text = tabPts(18)
            If Val(tabPts(19)) = 0 Then LabIpponRed.BackColor = Color.Black Else LabIpponRed.BackColor = Color.Red

            ' Saved advantage counts of zero, or text that is not numeric, are shown as "0".
            If Val(tabPts(20)) = 0 Then LabIndicNBAVBlue.Text = "0" Else LabIndicNBAVBlue.Text = tabPts(20)
            intCompteAVBlue = Val(tabPts(20))
            If Val(tabPts(21)) = 0 Then LabIndicNBAVRed.Text = "0" Else LabIndicNBAVRed.Text = tabPts(21)
            intCompteAVRed = Val(tabPts(21))
            intShidosBlueAllumés = Val(tabPts(22))
            intShidosRedAllumés = Val(tabPts(23))
            intCompteAVBlue = Val(tabPts(24))
            intCompteAVRed = Val(tabPts(25))
            ' ContrôlePoints must run after the shido panel texts are restored, because it reads
            ' them to decide how many lights to show.
            ContrôlePoints()
            MAJdeLabresult()

        End If

    End Sub
    ''' <summary>
    ''' A left click asks for confirmation through DialogTaz and then saves and clears. A right
    ''' click restores the last saved board.
    ''' </summary>
    Private Sub LabClear_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabClear.MouseDown
        Dim DiagActTaz As DialogTaz = New DialogTaz()
        Dim mbReponse As MsgBoxResult

        ' The winner banner, the scrolling finals text and the finals label are hidden before the
        ' button is checked, so either button hides them.
        LabBannièreWinner.Visible = False
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False


        Select Case sender.MouseButtons
            'clear Bleu
            Case System.Windows.Forms.MouseButtons.Left
                DiagActTaz.ShowDialog()
                mbReponse = DiagActTaz.DialogResult
                DiagActTaz.Dispose()
                ' The dialog result is compared with MsgBoxResult.Cancel. On Cancel the board is
                ' kept, but the banner and finals text stay hidden.
                If mbReponse = MsgBoxResult.Cancel Then Exit Sub
                SauveAvantClear()
                ' The penalty card pictures are hidden only when the board is cleared, not when it
                ' is restored.
                PictureCartonR.Visible = False
                PictureCartonB.Visible = False

            Case System.Windows.Forms.MouseButtons.Right
                RestaureAprèsClear()

        End Select

    End Sub

#End Region

    ''' <summary>
    ''' Lights the first N shido lights for each side from the counters. For example, 2 shows lights
    ''' 1 and 2 and hides 3 and 4. Values outside 0 to 4 leave the lights as they are.
    ''' </summary>
    Private Sub AllumeShidosBlueAndRed()
        'Voyant shido Blue
        Select Case intShidosBlueAllumés
            Case 0
                LabTémoinBlueShido1.Visible = False
                LabTémoinBlueShido2.Visible = False
                LabTémoinBlueShido3.Visible = False
                LabTémoinBlueShido4.Visible = False
            Case 1
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = False
                LabTémoinBlueShido3.Visible = False
                LabTémoinBlueShido4.Visible = False
            Case 2
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = True
                LabTémoinBlueShido3.Visible = False
                LabTémoinBlueShido4.Visible = False
            Case 3
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = True
                LabTémoinBlueShido3.Visible = True
                LabTémoinBlueShido4.Visible = False
            Case 4
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = True
                LabTémoinBlueShido3.Visible = True
                LabTémoinBlueShido4.Visible = True
        End Select

        Select Case intShidosRedAllumés
            Case 0
                LabTémoinRedShido1.Visible = False
                LabTémoinRedShido2.Visible = False
                LabTémoinRedShido3.Visible = False
                LabTémoinRedShido4.Visible = False
            Case 1
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = False
                LabTémoinRedShido3.Visible = False
                LabTémoinRedShido4.Visible = False
            Case 2
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = True
                LabTémoinRedShido3.Visible = False
                LabTémoinRedShido4.Visible = False
            Case 3
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = True
                LabTémoinRedShido3.Visible = True
                LabTémoinRedShido4.Visible = False
            Case 4
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = True
                LabTémoinRedShido3.Visible = True
                LabTémoinRedShido4.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Closing raises FormClosed, and that handler records the result.
    ''' </summary>
    Private Sub LabQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabQuit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' In pool mode, a displayed result whose left score contains "FI" becomes "14 / 0". Otherwise
    ''' the argument is returned unchanged. The test reads LabResult.Text, not chRes.
    ''' </summary>
    Private Function ResultPoule(ByVal chRes As String) As String
        'transforme un résultat hantei ordinaire selon le pb particulier d'une poule
        Dim chS, chD As String
        chS = ScoreGauche(LabResult.Text)
        chD = ScoreDroite(LabResult.Text)

        If ch2incluDansCH1("FI", chS) = True Then ' acxtion sur résultat vide avec FI
            'pour que cela marche il faut qu'il y ait au moins un FI avant 0X ou 0H ou .... /0X ou /0M ou ...
            chRes = "14 / 0"
        End If

        Return chRes
    End Function

    ''' <summary>
    ''' Returns the first of Cbt1 to Cbt7, in number order, whose back color is yellow. If none is
    ''' yellow it returns Nothing.
    ''' </summary>
    Private Function Cbt_Jaune_Actuel() As Control
        If Cbt1.BackColor = Color.Yellow Then
            Return Cbt1
        ElseIf Cbt2.BackColor = Color.Yellow Then
            Return Cbt2
        ElseIf Cbt3.BackColor = Color.Yellow Then
            Return Cbt3
        ElseIf Cbt4.BackColor = Color.Yellow Then
            Return Cbt4
        ElseIf Cbt5.BackColor = Color.Yellow Then
            Return Cbt5
        ElseIf Cbt6.BackColor = Color.Yellow Then
            Return Cbt6
        ElseIf Cbt7.BackColor = Color.Yellow Then
            Return Cbt7
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Fills the winner and loser names and points for the calling code. In individual mode it also
    ''' stores the board in gTab and releases the timers.
    ''' </summary>
    Private Sub FormMatchNewaza1024_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim ChPrise As String
        If b_Equipe_NW = True Then
            SauvePanelTeam()

            'ici : panel Team
            Select Case True
                ' In team mode the side is taken from the color of the team result text: red,
                ' royal blue, or any other color for a draw. The points always come from the left
                ' and right parts of that text.
                Case Lab_Resul_Team.ForeColor = Color.Red
                    NomDuVainqueur = LabNameRed.Text
                    NomDuPerdant = LabNameBlue.Text
                    PointsDuVainqueur = ScoreGauche(Lab_Resul_Team.Text)
                    PointsDuPerdant = ScoreDroite(Lab_Resul_Team.Text)
                Case Lab_Resul_Team.ForeColor = Color.RoyalBlue
                    NomDuVainqueur = LabNameBlue.Text
                    NomDuPerdant = LabNameRed.Text
                    PointsDuVainqueur = ScoreGauche(Lab_Resul_Team.Text)
                    PointsDuPerdant = ScoreDroite(Lab_Resul_Team.Text)
                Case Else
                    NomDuVainqueur = "Hikiwake"
                    NomDuPerdant = "Hikiwake"
                    PointsDuVainqueur = ScoreGauche(Lab_Resul_Team.Text)
                    PointsDuPerdant = ScoreDroite(Lab_Resul_Team.Text)
            End Select

        Else

            ContrôlePoints()

            ' Codes 1 and 3 make red the winner, and 2 and 4 make blue the winner, with the points
            ' taken from LabResult. Code 0 sets only the names, so the point fields keep their
            ' earlier values.
            Select Case WinIs_0Egal_1Red_2Blue_3NbAVRed_4NbAVBlue()

                Case 0 '0 partout
                    NomDuVainqueur = "Hikiwake"
                    NomDuPerdant = "Hikiwake"

                Case 1, 3 'rouge vainqueur
                    NomDuVainqueur = chSAVEnomCompletRED
                    NomDuPerdant = chSAVEnomCompletBLUE
                    PointsDuVainqueur = ScoreGauche(LabResult.Text)
                    PointsDuPerdant = ScoreDroite(LabResult.Text)

                Case 2, 4 'bleu vainqueur
                    NomDuVainqueur = chSAVEnomCompletBLUE
                    NomDuPerdant = chSAVEnomCompletRED
                    PointsDuVainqueur = ScoreGauche(LabResult.Text)
                    PointsDuPerdant = ScoreDroite(LabResult.Text)
            End Select

            ' The pool rewrite happens before the string matching below, so a rewritten "14 / 0"
            ' falls to the last branch.
            If Poule = True Then
                LabResult.Text = ResultPoule(LabResult.Text)
            End If

            ' Exact result strings replace the names chosen above with fixed markers. Select Case
            ' uses the first list that matches.
            Select Case LabResult.Text
                Case "0X / 0X"
                    NomDuVainqueur = "XXXXX" : NomDuPerdant = "XXXXX"
                Case "0H / 0H", "0F / 0F", "0M / 0M"
                    NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                    NomDuPerdant = "- - - - - - - - - - - - - - - - -"
                Case "0X / 0H", "0X / 0M", "0X / 0F"
                    NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                    NomDuPerdant = "XXXXX"
                Case "0H / 0X", "0M / 0X", "0X / 0F", "0F / 0X"
                    NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                    NomDuPerdant = "XXXXX"
                Case "0H / 0M", "0H / 0F", "0M / 0H", "0F / 0H", "0F / 0M"
                    NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                    NomDuPerdant = "- - - - - - - - - - - - - - - - -"
                ' Only the loser name is replaced here. The winner keeps the name chosen by the
                ' winner code.
                Case "30 / 0X", "30 / 0H", "30 / 0F"
                    NomDuPerdant = "XXXXX"
                Case Else
                    ' Equal points for both sides always give Hikiwake, even when the winner code
                    ' named a side.
                    If PointsDuVainqueur = PointsDuPerdant Then
                        NomDuVainqueur = "Hikiwake"
                        NomDuPerdant = "Hikiwake"
                    End If

            End Select

            ' Builds a record of 18 fields of 3 characters each: red and blue totals, the blue and
            ' red ippon flags, the score columns, the advantage counts and the shido panels.
            ' RemetMiniPanelSauvé reads it back in 3-character pieces, so FormatPourSave must give
            ' exactly three characters per field.
            ChPrise = ""
            ChPrise = ChPrise & FormatPourSave(LabPTSRED.Text)
            ChPrise = ChPrise & FormatPourSave(LabPTSBLUE.Text)

            'Blue/Red Ippon then
            If LabIpponBlue.BackColor = Color.Red Then ChPrise = ChPrise & "001" Else ChPrise = ChPrise & "000"
            If LabIpponRed.BackColor = Color.Red Then ChPrise = ChPrise & "001" Else ChPrise = ChPrise & "000"

            ' The score columns go from 5 down to 1, with blue before red in each pair. The totals
            ' above put red first.
            ChPrise = ChPrise & FormatPourSave(LabPts5Blue.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts5Red.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts4Blue.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts4Red.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts3Blue.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts3Red.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts2Blue.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts2Red.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts1Blue.Text)
            ChPrise = ChPrise & FormatPourSave(LabPts1Red.Text)
            ChPrise = ChPrise & FormatPourSave(LabIndicNBAVBlue.Text)
            ChPrise = ChPrise & FormatPourSave(LabIndicNBAVRed.Text)
            ChPrise = ChPrise & FormatPourSave(LabShidoBluePanel.Text)
            ChPrise = ChPrise & FormatPourSave(LabShidoRedPanel.Text)

            ' Pool tables always use gTab(1601). Other matches use 1600 + NumMatch, so match 3
            ' goes to gTab(1603).
            If TypTabDePoules = True Then
                gTab(1601) = ChPrise
            Else
                gTab(1600 + NumMatch) = ChPrise
            End If

            ' The timers are stopped and disposed only in individual mode, and the finals text is
            ' emptied.
            Me.TimerMain.Enabled = False
            Me.TimerMain.Dispose()
            Me.TexteDéfileTexteFinales.Enabled = False
            Me.TexteDéfileTexteFinales.Dispose()
            AfficheFinale = ""

        End If
    End Sub
    ''' <summary>
    ''' Unpacks the gTab record written on close. Field k starts at character 3k - 2: the fifth
    ''' field, LabPts5Blue, starts at 13.
    ''' </summary>
    Private Sub RemetMiniPanelSauvé()

        Dim ChPrise, CHlus, chComp As String
        If TypTabDePoules = True Then
            ChPrise = gTab(1601)
        Else
            ChPrise = gTab(1600 + NumMatch)
        End If
        ' The ippon flags are first read into the Ippon label texts, turned into back colors
        ' below, and then replaced by "Ippon".
        LabPTSRED.Text = Mid(ChPrise, 1, 3)
        LabPTSBLUE.Text = Mid(ChPrise, 4, 3)
        LabIpponBlue.Text = Mid(ChPrise, 7, 3)
        LabIpponRed.Text = Mid(ChPrise, 10, 3)
        LabPts5Blue.Text = Mid(ChPrise, 13, 3)
        LabPts5Red.Text = Mid(ChPrise, 16, 3)
        LabPts4Blue.Text = Mid(ChPrise, 19, 3)
        LabPts4Red.Text = Mid(ChPrise, 22, 3)
        LabPts3Blue.Text = Mid(ChPrise, 25, 3)
        LabPts3Red.Text = Mid(ChPrise, 28, 3)
        LabPts2Blue.Text = Mid(ChPrise, 31, 3)
        LabPts2Red.Text = Mid(ChPrise, 34, 3)
        LabPts1Blue.Text = Mid(ChPrise, 37, 3)
        LabPts1Red.Text = Mid(ChPrise, 40, 3)
        LabIndicNBAVBlue.Text = Mid(ChPrise, 43, 3)
        LabIndicNBAVRed.Text = Mid(ChPrise, 46, 3)
        LabShidoBluePanel.Text = Mid(ChPrise, 49, 3)
        LabShidoRedPanel.Text = Mid(ChPrise, 52, 3)

        CHlus = "001"
        ' Blue is checked first. When blue holds "001", red is shown black whatever its own flag
        ' is.
        If CHlus = LabIpponBlue.Text Then
            LabIpponBlue.BackColor = Color.Red
            LabIpponRed.BackColor = Color.Black
        Else
            If CHlus = LabIpponRed.Text Then
                LabIpponRed.BackColor = Color.Red
                LabIpponBlue.BackColor = Color.Black
            Else
                LabIpponBlue.BackColor = Color.Black
                LabIpponRed.BackColor = Color.Black
            End If
        End If
        LabIpponBlue.Text = "Ippon"
        LabIpponRed.Text = "Ippon"

        ' A shido panel whose text is exactly "do" is set back to "Shido". Red is checked only
        ' when blue did not match.
        chComp = "do"
        If chComp = LabShidoBluePanel.Text Then
            LabShidoBluePanel.Text = "Shido"
        Else
            If chComp = LabShidoRedPanel.Text Then LabShidoRedPanel.Text = "Shido"
        End If


        ' Redraws the lights from the unpacked shido panels. The advantage bars use the counters
        ' as they are, since this method does not set them.
        ContrôlePoints()

    End Sub
    ''' <summary>
    ''' The lights follow the number in each shido panel text. Text that is not numeric, such as
    ''' "Shido", reads as 0. The 0 case turns every light off and writes "Shido" back. Values above
    ''' 4 or below 0 change nothing.
    ''' </summary>
    Private Sub ContrôlePoints()
        'Fait bouger les voyants bleus et rouges

        'Voyant shido Blue
        Select Case CInt(Val(LabShidoBluePanel.Text))
            Case 0
                LabTémoinBlueShido1.Visible = False
                LabTémoinBlueShido2.Visible = False
                LabTémoinBlueShido3.Visible = False
                LabTémoinBlueShido4.Visible = False
                LabShidoBluePanel.Text = "Shido"
            Case 1
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = False
                LabTémoinBlueShido3.Visible = False
                LabTémoinBlueShido4.Visible = False
            Case 2
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = True
                LabTémoinBlueShido3.Visible = False
                LabTémoinBlueShido4.Visible = False
            Case 3
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = True
                LabTémoinBlueShido3.Visible = True
                LabTémoinBlueShido4.Visible = False
            Case 4
                LabTémoinBlueShido1.Visible = True
                LabTémoinBlueShido2.Visible = True
                LabTémoinBlueShido3.Visible = True
                LabTémoinBlueShido4.Visible = True
        End Select

        Select Case CInt(Val(LabShidoRedPanel.Text))
            Case 0
                LabTémoinRedShido1.Visible = False
                LabTémoinRedShido2.Visible = False
                LabTémoinRedShido3.Visible = False
                LabTémoinRedShido4.Visible = False
                LabShidoRedPanel.Text = "Shido"
            Case 1
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = False
                LabTémoinRedShido3.Visible = False
                LabTémoinRedShido4.Visible = False
            Case 2
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = True
                LabTémoinRedShido3.Visible = False
                LabTémoinRedShido4.Visible = False
            Case 3
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = True
                LabTémoinRedShido3.Visible = True
                LabTémoinRedShido4.Visible = False
            Case 4
                LabTémoinRedShido1.Visible = True
                LabTémoinRedShido2.Visible = True
                LabTémoinRedShido3.Visible = True
                LabTémoinRedShido4.Visible = True
        End Select


        ' Both bars start from zero height. RedimensionneBarresAV is then called once for each
        ' blue advantage and once for each red one, so counts of 2 and 1 give three calls. A count
        ' of zero or less gives no call.
        LabarreAVBlue.Height = 0
        LabarreAVRed.Height = 0
        'chaque passage en dessous de zéro = remise à zéro pour remettre à zéro après un annulé
        For i As Integer = intCompteAVBlue To 1 Step -1
            RedimensionneBarresAV()
        Next i

        For i As Integer = intCompteAVRed To 1 Step -1
            RedimensionneBarresAV()
        Next i

    End Sub


End Class
