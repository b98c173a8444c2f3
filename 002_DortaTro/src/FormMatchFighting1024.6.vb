' Mouse-down handlers for a fight-scoring form, one per ippon, WA or shido mark label of the red
' and blue sides. Each handler passes the clicked mark to IncrémentePoints and then passes a total
' label to it once per point the mark is worth. Right-clicks are ignored on a mark whose text is
' empty. The ippon handlers then call ContrôlePoints, and the shido handlers score for the
' opponent instead. The handlers share the mark labels' text, LabResult's text and the visibility
' of the two WA masks.
Imports CrystalDecisions.CrystalReports.Engine
Imports VB = Microsoft.VisualBasic
Imports ADODB

Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

#Region "Variables/Constantes declarations"
#End Region
#Region " Windows Form Designer generated code "
    ''==LIbellés Commun

    'Commun
#End Region

#Region "IPPON POINTS"
    ''' <summary>
    ''' Red ippon mark, first part. Both mouse buttons reach the same IncrémentePoints calls, so the
    ''' clicked button is all that tells a grant apart from a take-back.
    ''' </summary>
    Private Sub LabIpponREDPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIpponREDPart1.MouseDown
        ' A right-click on an empty mark has nothing to take back, so it leaves the form
        ' unchanged. A left-click on an empty mark goes on to IncrémentePoints.
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            ' A right-click on an awarded mark does not exit: IncrémentePoints below takes the
            ' mark back and shrinks the fight ticket once, for both buttons.
            ' Runs only once the result text contains "FI". Upper-case "Z" is passed for the red
            ' side and lower-case "z" for blue, so the case of this letter must be kept.
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("Z")
        End If
        ' The red total is passed twice where a WA mark passes it once. For example, one
        ' left-click here makes three IncrémentePoints calls: the mark once and LabPTSRED twice.
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED) : IncrémentePoints(LabPTSRED)
        ' The handler checks the points only after the mark and the total have both been updated.
        ' The WA and shido handlers below never call ContrôlePoints.
        ContrôlePoints()
    End Sub
    Private Sub LabIpponREDPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIpponREDPart2.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("Z")
        End If
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED) : IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub
    ''' <summary>
    ''' The 2-point mark of part 3 behaves like the ippon marks of parts 1 and 2: the total is
    ''' passed twice.
    ''' </summary>
    Private Sub LabIppon2ptsREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIppon2PTSREDPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("Z")
        End If
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED) : IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub
    Private Sub LabIppon3ptsREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIppon3PTSREDPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("Z")
        End If
        ' The 3-point mark passes LabPTSRED three times, so a click makes four IncrémentePoints
        ' calls in all.
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED) : IncrémentePoints(LabPTSRED) : IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub
    ''' <summary>
    ''' The blue ippon handlers mirror the red ones. They use LabPTSBLUE and pass the lower-case
    ''' letter.
    ''' </summary>
    Private Sub LabIpponBLUEPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIpponBLUEPart1.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            ' Same "FI" test as on the red side, but with lower-case "z", so only the blue side's
            ' entry is handled.
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("z")
        End If
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE) : IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub
    Private Sub LabIpponBLUEPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIpponBLUEPart2.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("z")
        End If
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE) : IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub
    Private Sub LabIppon2PTSBLUEPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIppon2PTSBLUEPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("z")
        End If
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE) : IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub
    Private Sub LabIppon3PTSBLUEPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIppon3PTSBLUEPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
            Exit Sub
        ElseIf sender.mousebuttons = MouseButtons.Right Then
            If InStr(LabResult.Text, "FI") <> 0 Then EnlèveLetre_L_etTempsDanschTicketTestRetB("z")
        End If
        ' The blue 3-point mark passes LabPTSBLUE three times, matching the red 3-point handler.
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE) : IncrémentePoints(LabPTSBLUE) : IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub
#End Region

#Region "WA POINTS"
    ''' <summary>
    ''' Each WA mark is worth one point on its own side's total. These handlers skip both the "FI"
    ''' ticket step and ContrôlePoints.
    ''' </summary>
    Private Sub LabWAredPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWAREDPart1.MouseDown
        ' The same empty-text guard as the ippon handlers, written on a single line.
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        ' One call for the mark and one for the total, so one click makes two IncrémentePoints
        ' calls.
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED)
    End Sub
    Private Sub LabWAREDPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWAREDPart2.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED)
    End Sub
    Private Sub LabWAREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWAREDPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSRED)
    End Sub
    Private Sub LabWABLUEPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWABLUEPart1.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE)
    End Sub
    Private Sub LabWABLUEPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWABLUEPart2.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE)
    End Sub
    Private Sub LabWABLUEPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWABLUEPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender) : IncrémentePoints(LabPTSBLUE)
    End Sub
#End Region

#Region "SHIDO POINTS"

    ''' <summary>
    ''' A shido given to red scores for blue: blue's WA mark and blue's total are the labels
    ''' updated, besides the shido mark itself.
    ''' </summary>
    Private Sub LabShidoREDPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoREDPart1.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender)
        ' When LabMaskWABLUE is visible, that mask is passed in place of blue's part-1 WA label.
        ' Either way, exactly one WA-side label is changed per click.
        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart1)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        ' Blue's total is always passed once, whichever WA label was chosen above.
        IncrémentePoints(LabPTSBLUE)

    End Sub
    ''' <summary>
    ''' Mirror of the red part-1 shido: a shido given to blue updates red's part-1 WA label, or
    ''' LabMaskWARED when it is visible, and then LabPTSRED.
    ''' </summary>
    Private Sub LabShidobluePart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoBLUEPart1.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender)
        If Not LabMaskWARED.Visible Then
            IncrémentePoints(LabWAREDPart1)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        IncrémentePoints(LabPTSRED)
    End Sub
    ''' <summary>
    ''' Same as the part-1 red shido, but the blue WA label it targets is the part-2 one.
    ''' </summary>
    Private Sub LabShidoREDPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoREDPart2.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then Exit Sub
        IncrémentePoints(sender)

        ' The same mask is tested as in part 1, so a visible LabMaskWABLUE takes the point in both
        ' parts.
        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart2)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        ' As in the other shido handlers, ContrôlePoints is not called after the total changes.
        IncrémentePoints(LabPTSBLUE)

    End Sub

#End Region
End Class
