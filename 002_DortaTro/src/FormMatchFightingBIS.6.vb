' Tracks a fight's score by counting clicks on technique labels (Ippon, WA) and on each side's
' total label (LabPTSRED / LabPTSBLUE). Each technique handler calls IncrémentePoints on its own
' label and then on the side's total, so one click changes both counts. A left click adds and a
' right click takes away, because IncrémentePoints reads the live mouse state rather than a
' parameter. Ippon clicks call Save_V_FI_PTS before adding. The right-click undo clears the
' matching boolIppon flag and calls Restaure_V_FI_PTS and WinActuel. ContrôlePoints runs after an
' Ippon change; AfficheDansCaseResult runs after every single step.
Imports Microsoft.VisualBasic.Strings
Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves one label's count up or down by one, depending on which mouse button is down when it
    ''' is called. Calls from the technique handlers move the totals in the same direction as the
    ''' click that triggered them. If neither the left nor the right button is down, nothing changes
    ''' except that a blank label becomes "0". The result display is still refreshed.
    ''' </summary>
    Private Sub IncrémentePoints(ByRef ctrlab As Control)
        Lab_cat_team_show.Visible = False
        ' A blank label counts as zero, so a first left click on an empty technique label gives
        ' "0" then "1".
        If (Trim(ctrlab.Text) = "") Then
            ctrlab.Text = "0"
        End If
        Select Case Control.MouseButtons
            Case MouseButtons.Left
                Select Case Trim(ctrlab.Text)
                    ' The range is compared as text, character by character, not as numbers. For
                    ' example "5" falls inside because it sorts between "0" and "99".
                    Case "0" To "99"
                        ctrlab.Text = Val(ctrlab.Text) + 1
                        Dim nameLab As String = ctrlab.Name
                        ' The totals also feed the Lab_nb_PTS_R / Lab_nb_PTS_B counters, so those
                        ' move in step with the total labels.
                        If nameLab = "LabPTSRED" Then
                            Lab_nb_PTS_R.Text = Val(Lab_nb_PTS_R.Text) + 1
                        ElseIf nameLab = "LabPTSBLUE" Then
                            Lab_nb_PTS_B.Text = Val(Lab_nb_PTS_B.Text) + 1
                        End If
                        EnrichitTicketFight(ctrlab)
                    ' Text outside the range is cleared rather than incremented.
                    Case Else
                        ctrlab.Text = ""

                End Select
            Case System.Windows.Forms.MouseButtons.Right
                Select Case Trim(ctrlab.Text) ' décrément 
                    Case "1" To "99"
                        ctrlab.Text = Val(ctrlab.Text) - 1
                        Dim nameLab As String = ctrlab.Name
                        If nameLab = "LabPTSRED" Then
                            ' The counter is held at zero or above, even if it and the total label
                            ' have drifted apart.
                            If Val(Lab_nb_PTS_R.Text) > 0 Then
                                Lab_nb_PTS_R.Text = Val(Lab_nb_PTS_R.Text) - 1
                            End If
                        ElseIf nameLab = "LabPTSBLUE" Then
                            If Val(Lab_nb_PTS_B.Text) > 0 Then
                                Lab_nb_PTS_B.Text = Val(Lab_nb_PTS_B.Text) - 1
                            End If
                        End If
                        RéduitTicketFight(ctrlab)
                        ' After a decrement to zero, only the total labels keep showing "0".
                        ' Technique labels go back to blank, so an unused technique shows nothing.
                        If ctrlab.Text = "0" Then
                            If ctrlab.Name = "LabPTSRED" Or ctrlab.Name = "LabPTSBLUE" Then
                                ctrlab.Text = "0"
                            Else
                                ctrlab.Text = ""
                            End If
                        End If

                    ' A right click on a blank label changes nothing.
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
        ' Runs after every step, including the calls made on the total labels, so the result box
        ' is refreshed several times per technique click.
        AfficheDansCaseResult()

    End Sub

    ''' <summary>
    ''' Returns the text minus one, ignoring the mouse, for text in the textual range "1".."99". For
    ''' example "5" gives "4". Anything else, including "0" and "", gives "0". Val returns a number
    ''' that is converted back to a string on return.
    ''' </summary>
    Private Function DécrémentationSansContrôleBouton(ctrlabtext As String) As String
        Select Case Trim(ctrlabtext)
            Case "1" To "99"
                Return Val(ctrlabtext) - 1
            Case Else
                Return "0"
        End Select
    End Function

    ''' <summary>
    ''' Returns the text plus one, ignoring the mouse. "" counts as 0 because Val of an empty string
    ''' is 0, so "" gives "1" and "7" gives "8". Text outside the textual range "0".."98", such as
    ''' "99", gives "0".
    ''' </summary>
    Private Function IncrémentationSansContrôleBouton(ctrlabtext As String) As String
        Select Case Trim(ctrlabtext)
            Case "0" To "98", ""
                Return Val(ctrlabtext) + 1
            Case Else
                Return "0"
        End Select

    End Function

    Private Sub LabPTSBLUE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabPTSBLUE.MouseDown
        ' When the sender is the total label itself the click is ignored, so the total changes
        ' only through technique handlers calling IncrémentePoints on it.
        If sender.name = "LabPTSBLUE" Then Exit Sub
        IncrémentePoints(sender)

    End Sub

    Private Sub LabPTSRED_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabPTSRED.MouseDown
        If sender.name = "LabPTSRED" Then Exit Sub
        IncrémentePoints(sender)

    End Sub


    Private Sub LabIpponREDPart1_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIpponREDPart1.MouseDown
        ' In team mode (PanelTeam shown), scoring is refused until the yellow-button check reports
        ' an active match.
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        ' The right click is undone on the Ippon label only. The two points added to LabPTSRED are
        ' not taken back here; this path relies on Restaure_V_FI_PTS to return to the state saved
        ' by Save_V_FI_PTS on the earlier left click. ContrôlePoints runs before the restore, and
        ' WinActuel after it.
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            boolIpponREDpart1 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            ' The snapshot is taken before any increment, so it holds the score as it was before
            ' this Ippon.
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                ContrôlePoints()
                Exit Sub
            Else
                IncrémentePoints(sender)
                ' Each call adds one point because the left button is still down, so the two calls
                ' give the Ippon a value of 2 on the red total.
                IncrémentePoints(LabPTSRED)
                IncrémentePoints(LabPTSRED)
                ContrôlePoints()

            End If
        End If

    End Sub

    Private Sub LabIpponREDPart2_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIpponREDPart2.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            ' Clearing the part-2 flag on undo mirrors the part-1 handler. Each part has its own
            ' flag.
            boolIpponREDpart2 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                Exit Sub
            Else

                IncrémentePoints(sender)
                IncrémentePoints(LabPTSRED)
                IncrémentePoints(LabPTSRED)
                ContrôlePoints()
            End If
        End If
    End Sub
    Private Sub LabIppon2ptsREDPart3_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIppon2PTSREDPart3.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            ' The 2-point and 3-point part-3 labels share boolIpponREDpart3, so undoing either one
            ' clears the same flag.
            boolIpponREDpart3 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                Exit Sub
            Else
                IncrémentePoints(sender)
                IncrémentePoints(LabPTSRED)
                IncrémentePoints(LabPTSRED)
                ContrôlePoints()
            End If
        End If
    End Sub
    Private Sub LabIppon3ptsREDPart3_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIppon3PTSREDPart3.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            boolIpponREDpart3 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                Exit Sub
            Else
                IncrémentePoints(sender)
                IncrémentePoints(LabPTSRED)
                IncrémentePoints(LabPTSRED)
                ' A third call makes this part-3 Ippon worth 3 points instead of 2.
                IncrémentePoints(LabPTSRED)
                ContrôlePoints()
            End If
        End If
    End Sub

    Private Sub LabIpponBLUEPart1_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIpponBLUEPart1.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            ' Blue handlers follow the same order as the red ones: undo, clear flag,
            ' ContrôlePoints, restore, WinActuel.
            boolIpponBLUEpart1 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                Exit Sub
            Else
                IncrémentePoints(sender)
                IncrémentePoints(LabPTSBLUE)
                IncrémentePoints(LabPTSBLUE)
                ContrôlePoints()
            End If
        End If
    End Sub
    Private Sub LabIpponBLUEPart2_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIpponBLUEPart2.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            boolIpponBLUEpart2 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                Exit Sub
            Else
                IncrémentePoints(sender)
                ' Two calls on LabPTSBLUE add 2 to the blue total, as for red.
                IncrémentePoints(LabPTSBLUE)
                IncrémentePoints(LabPTSBLUE)
                ContrôlePoints()
            End If

        End If
    End Sub

    Private Sub LabIppon2PTSBLUEPart3_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIppon2PTSBLUEPart3.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            boolIpponBLUEpart3 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                Exit Sub
            Else
                IncrémentePoints(sender)
                IncrémentePoints(LabPTSBLUE)
                IncrémentePoints(LabPTSBLUE)
                ContrôlePoints()
            End If
        End If
    End Sub
    Private Sub LabIppon3PTSBLUEPart3_MouseDown(sender As Object, e As MouseEventArgs) Handles LabIppon3PTSBLUEPart3.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right Then
            IncrémentePoints(sender)
            ' Shares boolIpponBLUEpart3 with the 2-point part-3 label.
            boolIpponBLUEpart3 = False
            ContrôlePoints()
            Restaure_V_FI_PTS()
            WinActuel()
        Else
            Save_V_FI_PTS()
            If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
                Exit Sub
            Else
                IncrémentePoints(sender)
                IncrémentePoints(LabPTSBLUE)
                IncrémentePoints(LabPTSBLUE)
                ' The third call makes this blue part-3 Ippon worth 3.
                IncrémentePoints(LabPTSBLUE)
                ContrôlePoints()
            End If
        End If
    End Sub

    Private Sub LabWAredPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWAREDPart1.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        ' WA has no snapshot or restore. Its label and the red total each move by one in the
        ' click's direction. Stopping on a blank label keeps a right click from lowering the total
        ' when there is no WA to remove.
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        Else
            IncrémentePoints(sender)
            IncrémentePoints(LabPTSRED)
        End If

    End Sub

    Private Sub LabWAREDPart2_MouseDown(sender As Object, e As MouseEventArgs) Handles LabWAREDPart2.MouseDown
        If PanelTeam.Visible And Not is_BoutonJauneActif() Then
            MsgBox("Lancez un match !")
            Exit Sub
        End If
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        Else
            ' With the left button down this adds one to the WA label and one to the red total;
            ' with the right button down it removes one from each.
            IncrémentePoints(sender)
            IncrémentePoints(LabPTSRED)
        End If

    End Sub

End Class
