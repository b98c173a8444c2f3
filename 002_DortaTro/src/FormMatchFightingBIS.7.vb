' Routes mouse clicks on a match form's RED and BLUE scoring labels, across three parts, into
' calls to IncrémentePoints. Every handler repeats the same two guards before touching any label.
' WA handlers pass the clicked label and then their own side's total. Shido and chui handlers pass
' the clicked label, then the opposing side's WA label for the same part (or that side's mask
' label while it is visible), then the opposing total. Chui does the opposing updates twice and
' then calls ContrôlePoints.
Imports System.Math

Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    Private Sub LabWAREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWAREDPart3.MouseDown
        ' The warning and early exit happen only when PanelTeam is shown and the yellow button is
        ' not active; with PanelTeam hidden, clicks go through regardless. Because `And` does not
        ' short-circuit, is_BoutonJauneActif is called even when the panel is hidden.
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        ' A right-click on a label with empty text stops before any call. A left-click on an empty
        ' label, or a right-click on a non-empty one, still proceeds.
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        ' The clicked WA label is passed first, then the RED total label, each once. This handler
        ' does not call ContrôlePoints.
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED)
    End Sub
    ''' <summary>
    ''' Mirrors the RED WA handler but credits LabPTSBLUE; parts 2 and 3 below follow the same
    ''' pattern.
    ''' </summary>
    Private Sub LabWABLUEPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWABLUEPart1.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE)
    End Sub
    Private Sub LabWABLUEPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWABLUEPart2.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE)
    End Sub
    Private Sub LabWABLUEPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWABLUEPart3.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE)
    End Sub


    '--------------------- SHIDO --------------------------------------
    Private Sub LabShidoREDPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoREDPart1.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        ' A shido clicked on RED is scored for BLUE. The clicked label gets one call, the BLUE WA
        ' target gets one, and LabPTSBLUE gets one.
        IncrémentePoints(sender)
        ' While LabMaskWABLUE is visible, the part-specific label is skipped and the mask label
        ' takes the call instead; when the mask is hidden, the Part1 label is used.
        If LabMaskWABLUE.Visible = False Then : IncrémentePoints(LabWABLUEPart1) : Else : IncrémentePoints(LabMaskWABLUE) : End If
        IncrémentePoints(LabPTSBLUE)
    End Sub
    Private Sub LabShidobluePart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoBLUEPart1.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        ' A BLUE shido is scored for RED, using LabMaskWARED to pick between LabWAREDPart1 and the
        ' mask label.
        IncrémentePoints(sender)
        If LabMaskWARED.Visible = False Then : IncrémentePoints(LabWAREDPart1) : Else : IncrémentePoints(LabMaskWARED) : End If
        IncrémentePoints(LabPTSRED)
    End Sub

    Private Sub LabShidoREDPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoREDPart2.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender)
        ' Same scheme for part 2, targeting LabWABLUEPart2 when the mask is hidden.
        If LabMaskWABLUE.Visible = False Then : IncrémentePoints(LabWABLUEPart2) : Else : IncrémentePoints(LabMaskWABLUE) : End If
        IncrémentePoints(LabPTSBLUE)
    End Sub
    Private Sub LabShidobluePart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoBLUEPart2.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender)
        If LabMaskWARED.Visible = False Then : IncrémentePoints(LabWAREDPart2) : Else : IncrémentePoints(LabMaskWARED) : End If
        IncrémentePoints(LabPTSRED)
    End Sub

    Private Sub LabShidoREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoREDPart3.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender)
        ' Part 3 uses LabWABLUEPart3; the labels are fixed per handler, so each part keeps its own
        ' target.
        If LabMaskWABLUE.Visible = False Then : IncrémentePoints(LabWABLUEPart3) : Else : IncrémentePoints(LabMaskWABLUE) : End If
        IncrémentePoints(LabPTSBLUE)
    End Sub
    Private Sub LabShidobluePart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoBLUEPart3.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender)
        If LabMaskWARED.Visible = False Then : IncrémentePoints(LabWAREDPart3) : Else : IncrémentePoints(LabMaskWARED) : End If
        IncrémentePoints(LabPTSRED)
    End Sub

    ' --------  CHUI -------------
    Private Sub LabchuiREDPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiREDPart1.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        ' A chui gives the opponent two calls on the WA target and two on the total. For example,
        ' a click on LabChuiREDPart1 with the mask hidden makes one call on the chui label, two on
        ' LabWABLUEPart1 and two on LabPTSBLUE: five calls in all.
        IncrémentePoints(sender)
        If LabMaskWABLUE.Visible = False Then : IncrémentePoints(LabWABLUEPart1) : Else : IncrémentePoints(LabMaskWABLUE) : End If
        ' Mask visibility is checked again rather than reused, so the second call picks its target
        ' from whatever state the first call left.
        If LabMaskWABLUE.Visible = False Then : IncrémentePoints(LabWABLUEPart1) : Else : IncrémentePoints(LabMaskWABLUE) : End If
        IncrémentePoints(LabPTSBLUE)
        IncrémentePoints(LabPTSBLUE)
        ' ContrôlePoints runs only after both total updates. Among the handlers here, only the
        ' chui ones call it.
        ContrôlePoints()
    End Sub
    Private Sub LabchuibluePart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiBLUEPart1.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender)
        ' Mirror of the RED chui: two calls on the RED WA target for part 1 and two on LabPTSRED
        ' before the check.
        If LabMaskWARED.Visible = False Then : IncrémentePoints(LabWAREDPart1) : Else : IncrémentePoints(LabMaskWARED) : End If
        If LabMaskWARED.Visible = False Then : IncrémentePoints(LabWAREDPart1) : Else : IncrémentePoints(LabMaskWARED) : End If
        IncrémentePoints(LabPTSRED)
        IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub

    Private Sub LabchuiREDPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiREDPart2.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender)
        ' Part 2 chui on RED: the same double update, aimed at LabWABLUEPart2 or LabMaskWABLUE.
        If LabMaskWABLUE.Visible = False Then : IncrémentePoints(LabWABLUEPart2) : Else : IncrémentePoints(LabMaskWABLUE) : End If
        If LabMaskWABLUE.Visible = False Then : IncrémentePoints(LabWABLUEPart2) : Else : IncrémentePoints(LabMaskWABLUE) : End If
        IncrémentePoints(LabPTSBLUE)
        IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub

    Private Sub LabchuibluePart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiBLUEPart2.MouseDown
        If PanelTeam.Visible = True And is_BoutonJauneActif() = False Then MsgBox("Lancez un match !") : Exit Sub
        If (sender.mousebuttons = MouseButtons.Right And sender.text = "") Then Exit Sub
        IncrémentePoints(sender)
        ' Part 2 chui on BLUE credits RED twice via LabWAREDPart2 or LabMaskWARED.
        If LabMaskWARED.Visible = False Then : IncrémentePoints(LabWAREDPart2) : Else : IncrémentePoints(LabMaskWARED) : End If
        If LabMaskWARED.Visible = False Then : IncrémentePoints(LabWAREDPart2) : Else : IncrémentePoints(LabMaskWARED) : End If
        IncrémentePoints(LabPTSRED)
        IncrémentePoints(LabPTSRED)
        ' As in the other chui handlers, the check comes last, so it sees both opposing total
        ' updates.
        ContrôlePoints()
    End Sub
End Class
