' Handles mouse presses on the shido and chui penalty labels of the red and blue sides across
' three parts, and turns each penalty into points for the opposing side. A shido or a first chui
' on a line increases the opposing side's WA label for that part, or LabMaskWA when it is visible,
' together with its PTS label. A right click on a chui undoes it. All state lives in the form's
' labels: their text holds the counts, mask visibility picks where WA steps go, and LabMaskWA.Tag
' holds a reset value. Chui totals are always read before the clicked label is lowered.
Option Explicit On
Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

#Region "détails des points"
    ''' <summary>
    ''' appelé QUEL QUE SOIT le bouton de la souris 
    ''' </summary>
    Private Sub LabShidobluePart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoBLUEPart2.MouseDown
        ' The empty Then branch means a right click on a label that still shows nothing does
        ' nothing; any other press goes on to record a shido.
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
        Else
            ' The sender is stepped first. Then a blue shido credits the red side: one step on
            ' red's part-2 WA label or its mask, and one on LabPTSRED.
            IncrémentePoints(sender)
            'incrémente label de la pénalité et ¨PTSRED
            If Not LabMaskWARED.Visible Then
                ' When the red mask is hidden, the per-part label takes the step; when it is
                ' visible, the step goes to LabMaskWARED instead. Both are never stepped for one
                ' press.
                IncrémentePoints(LabWAREDPart2)
            Else
                IncrémentePoints(LabMaskWARED)
            End If
            ' Unlike the chui handlers, the shido handlers end without calling ContrôlePoints.
            IncrémentePoints(LabPTSRED)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the blue shido handler, mirrored: a red shido credits blue, using part 3's WA
    ''' label or LabMaskWABLUE, then LabPTSBLUE.
    ''' </summary>
    Private Sub LabShidoREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoREDPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
        Else
            IncrémentePoints(sender)
            'incrémente label de la pénalité et ¨PTSBLUE
            If Not LabMaskWABLUE.Visible Then
                IncrémentePoints(LabWABLUEPart3)
            Else
                IncrémentePoints(LabMaskWABLUE)
            End If
            IncrémentePoints(LabPTSBLUE)
        End If
    End Sub

    ''' <summary>
    ''' Same as the part-2 blue shido handler, but the unmasked step goes to LabWAREDPart3.
    ''' </summary>
    Private Sub LabShidobluePart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoBLUEPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right And sender.text = "" Then
        Else
            IncrémentePoints(sender)
            'incrémente label de la pénalité et ¨PTSRED
            If Not LabMaskWARED.Visible Then
                IncrémentePoints(LabWAREDPart3)
            Else
                IncrémentePoints(LabMaskWARED)
            End If
            IncrémentePoints(LabPTSRED)
        End If
    End Sub
#End Region
#Region "TimerMotion.Tick"

    ''' <summary>
    ''' Lowers a label's number by 14 and never lets it go below zero. For example, "20" becomes
    ''' "6", while "10" and "" are left unchanged. The text must be empty or an integer, because
    ''' CInt is applied to it.
    ''' </summary>
    Private Sub Enlève14PointsACtrlLab(ByVal CtrlLab As Label)
        'appelé quand deux chui détectés sur la même ligne
        If CtrlLab.Text = "" Then Exit Sub
        ' A value under 14 is left as is rather than clipped to 0, so nothing is removed at all.
        If CInt(CtrlLab.Text) < 14 Then
            Exit Sub
        Else
            CtrlLab.Text = CStr(CInt(CtrlLab.Text) - 14)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Enlève14PointsACtrlLab with a step of 2: "5" becomes "3", while "1" and "" are
    ''' unchanged.
    ''' </summary>
    Private Sub Enlève2PointsACtrlLab(ByVal CtrlLab As Label)
        'appelé quand un seul chui détecté sur une ligne
        'cherche jusqu'à 2 points (LabMaskWABLUE)

        If CtrlLab.Text = "" Then Exit Sub
        If CInt(CtrlLab.Text) < 2 Then
            Exit Sub
        Else
            CtrlLab.Text = CStr(CInt(CtrlLab.Text) - 2)
        End If
    End Sub

    ''' <summary>
    ''' Counts the red chui over all three parts, not only the clicked line.
    ''' </summary>
    Private Function DeuxChuiRedPrésents() As Boolean
        ' Val turns empty text into 0, so blank labels count as none. For example, "1", "", "1"
        ' sums to 2 and gives True, and "2", "", "" does too.
        If CInt(Val(LabChuiREDPart1.Text)) + CInt(Val(LabChuiREDPart2.Text)) + CInt(Val(LabChuiREDPart3.Text)) > 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Blue twin of DeuxChuiRedPrésents, with the same Val-based sum over the three parts.
    ''' </summary>
    Private Function DeuxChuiBluePrésents() As Boolean
        If CInt(Val(LabChuiBLUEPart1.Text)) + CInt(Val(LabChuiBLUEPart2.Text)) + CInt(Val(LabChuiBLUEPart3.Text)) > 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' True only when the three red chui labels add up to exactly 1. This makes it exclusive of
    ''' DeuxChuiRedPrésents, which needs a total above 1.
    ''' </summary>
    Private Function UnChuiRedPrésent() As Boolean
        If CInt(Val(LabChuiREDPart1.Text)) + CInt(Val(LabChuiREDPart2.Text)) + CInt(Val(LabChuiREDPart3.Text)) = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Blue twin of UnChuiRedPrésent.
    ''' </summary>
    Private Function UnChuiBluePrésent() As Boolean
        If CInt(Val(LabChuiBLUEPart1.Text)) + CInt(Val(LabChuiBLUEPart2.Text)) + CInt(Val(LabChuiBLUEPart3.Text)) = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Undoes one red chui. The points removed from blue's mask label depend on the red total
    ''' across all parts, which is measured before the clicked label is lowered.
    ''' </summary>
    Private Sub TraiteClicDroitSurChuiRed(ByVal CtrlLab As Label)
        'appelé par un traitement de clic droit
        Dim t1 As String
        ' The two count tests cannot both succeed. Neither removal block changes any chui label,
        ' so at most one of them runs per click.
        If DeuxChuiRedPrésents() Then
            'si deux chui présents, appeler Enlève14PointsACtrlLab
            Enlève14PointsACtrlLab(LabMaskWABLUE)
            EnlèveLetre_L_etTempsDanschTicketTestRetB("H")
            EnlèveLetre_L_etTempsDanschTicketTestRetB("C")
        End If

        ' With a total of exactly 1, two points come off LabMaskWABLUE.
        ' EnlèveLetre_L_etTempsDanschTicketTestRetB is called twice with "w" and once with "C".
        If UnChuiRedPrésent() Then
            'si un chui présent, appeler Enlève2PointsACtrlLab
            Enlève2PointsACtrlLab(LabMaskWABLUE)
            EnlèveLetre_L_etTempsDanschTicketTestRetB("w")
            EnlèveLetre_L_etTempsDanschTicketTestRetB("w")
            EnlèveLetre_L_etTempsDanschTicketTestRetB("C")
        End If
        ' Only now is the clicked line's own count lowered: "1" becomes empty and "2" becomes "1".
        ' Any other text, including an empty label, is left unchanged.
        t1 = Trim(CtrlLab.Text)
        If t1 = "" Then                      'aucun chui déjà sur cette ligne
        ElseIf t1 = "1" Then                 'encore un seul chui sur cette ligne
            CtrlLab.Text = ""
        ElseIf t1 = "2" Then                 'deux chui sur cette ligne
            CtrlLab.Text = "1"
            ' When a line drops from two chui to one, the blue mask text is overwritten with the
            ' integer held in its Tag. This replaces whatever the subtraction above left behind.
            LabMaskWABLUE.Text = CStr(CInt(LabMaskWABLUE.Tag))
        End If
        ' Runs after every right-click undo, including one on an empty line where nothing was
        ' changed.
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Blue twin of TraiteClicDroitSurChuiRed. Points come off LabMaskWARED, and the
    ''' lowercase/uppercase letters passed to EnlèveLetre_L_etTempsDanschTicketTestRetB are swapped.
    ''' </summary>
    Private Sub TraiteClicDroitSurChuiBlue(ByVal CtrlLab As Label)
        Dim t1 As String
        'appelé par un traitement de clic droit
        If DeuxChuiBluePrésents() Then
            'si deux chui présents, appeler Enlève14PointsACtrlLab
            Enlève14PointsACtrlLab(LabMaskWARED)
            EnlèveLetre_L_etTempsDanschTicketTestRetB("h")
            EnlèveLetre_L_etTempsDanschTicketTestRetB("c")
        End If

        If UnChuiBluePrésent() Then
            'si un chui présent, appeler Enlève2PointsACtrlLab
            Enlève2PointsACtrlLab(LabMaskWARED)
            EnlèveLetre_L_etTempsDanschTicketTestRetB("W")
            EnlèveLetre_L_etTempsDanschTicketTestRetB("W")
            EnlèveLetre_L_etTempsDanschTicketTestRetB("c")
        End If
        t1 = Trim(CtrlLab.Text)
        If t1 = "" Then                      'aucun chui déjà sur cette ligne
        ElseIf t1 = "1" Then                 'encore un seul chui sur cette ligne
            CtrlLab.Text = ""
        ElseIf t1 = "2" Then                 'deux chui sur cette ligne
            CtrlLab.Text = "1"
            ' Resets the red mask text from its Tag when a blue line falls from two chui to one.
            LabMaskWARED.Text = CStr(CInt(LabMaskWARED.Tag))
        End If
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Left press on a red chui line. A line already showing "2" ignores the press. A line showing
    ''' "1" is stepped again with no points to blue. An empty line is stepped and gives blue two WA
    ''' steps and two PTS steps.
    ''' </summary>
    Private Sub LabchuiREDPart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiREDPart1.MouseDown
        ' Any right press is sent to the undo path and returns, so none of the scoring below runs
        ' for it.
        If sender.mousebuttons = MouseButtons.Right Then
            TraiteClicDroitSurChuiRed(CType(sender, Label))
            Exit Sub
        End If

        If Trim(sender.Text) = "2" Then
            Exit Sub
        ElseIf Trim(sender.Text) = "1" Then
            ' A second chui on the same line only steps the line itself; blue gets no further
            ' points here.
            IncrémentePoints(sender)
            ContrôlePoints()
            Exit Sub
        End If
        'incrémente label de la pénalité et ¨PTSblue
        IncrémentePoints(sender)

        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart1)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        ' The mask's visibility is read again before the second step, so each of the two steps
        ' goes to the mask if it is visible, and to LabWABLUEPart1 otherwise.
        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart1)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        ' Two PTS steps match the two WA steps above, so the blue total follows the WA count.
        IncrémentePoints(LabPTSBLUE)
        IncrémentePoints(LabPTSBLUE)
        ' Only the path for the line's first chui reaches here, after all the label steps.
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Blue mirror of the red part-1 handler: a first blue chui gives red two steps on
    ''' LabWAREDPart1 or its mask, and two on LabPTSRED.
    ''' </summary>
    Private Sub LabchuibluePart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiBLUEPart1.MouseDown
        If sender.mousebuttons = MouseButtons.Right Then
            TraiteClicDroitSurChuiBlue(CType(sender, Label))
            Exit Sub
        End If

        If Trim(sender.text) = "2" Then
            Exit Sub
        ElseIf Trim(sender.Text) = "1" Then
            IncrémentePoints(sender)
            ContrôlePoints()
            Exit Sub
        End If
        'incrémente label de la pénalité et ¨PTSRED
        IncrémentePoints(sender)

        If Not LabMaskWARED.Visible Then
            IncrémentePoints(LabWAREDPart1)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        If Not LabMaskWARED.Visible Then
            IncrémentePoints(LabWAREDPart1)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        IncrémentePoints(LabPTSRED)
        IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Same as the red part-1 handler, but the unmasked steps go to LabWABLUEPart2.
    ''' </summary>
    Private Sub LabchuiREDPart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiREDPart2.MouseDown
        If sender.mousebuttons = MouseButtons.Right Then
            TraiteClicDroitSurChuiRed(CType(sender, Label))
            Exit Sub
        End If
        If Trim(sender.text) = "2" Then
            Exit Sub
        ElseIf Trim(sender.Text) = "1" Then
            IncrémentePoints(sender)
            ContrôlePoints()
            Exit Sub
        End If
        'incrémente label de la pénalité et ¨PTSblue
        IncrémentePoints(sender)

        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart2)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart2)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        IncrémentePoints(LabPTSBLUE)
        IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Same as the blue part-1 handler, but the unmasked steps go to LabWAREDPart2.
    ''' </summary>
    Private Sub LabchuibluePart2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiBLUEPart2.MouseDown
        If sender.mousebuttons = MouseButtons.Right Then
            TraiteClicDroitSurChuiBlue(CType(sender, Label))
            Exit Sub
        End If
        If Trim(sender.text) = "2" Then
            Exit Sub
        ElseIf Trim(sender.Text) = "1" Then
            IncrémentePoints(sender)
            ContrôlePoints()
            Exit Sub
        End If
        'incrémente label de la pénalité et ¨PTSRED
        IncrémentePoints(sender)

        If Not LabMaskWARED.Visible Then
            IncrémentePoints(LabWAREDPart2)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        If Not LabMaskWARED.Visible Then
            IncrémentePoints(LabWAREDPart2)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        IncrémentePoints(LabPTSRED)
        IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Same as the red part-1 handler, but the unmasked steps go to LabWABLUEPart3.
    ''' </summary>
    Private Sub LabchuiREDPart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiREDPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right Then
            TraiteClicDroitSurChuiRed(CType(sender, Label))
            Exit Sub
        End If
        If Trim(sender.text) = "2" Then
            Exit Sub
        ElseIf Trim(sender.Text) = "1" Then
            IncrémentePoints(sender)
            ContrôlePoints()
            Exit Sub
        End If
        'incrémente label de la pénalité et ¨PTSblue
        IncrémentePoints(sender)

        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart3)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        If Not LabMaskWABLUE.Visible Then
            IncrémentePoints(LabWABLUEPart3)
        Else
            IncrémentePoints(LabMaskWABLUE)
        End If
        IncrémentePoints(LabPTSBLUE)
        IncrémentePoints(LabPTSBLUE)
        ContrôlePoints()
    End Sub

    ''' <summary>
    ''' Same as the blue part-1 handler, but the unmasked steps go to LabWAREDPart3.
    ''' </summary>
    Private Sub LabchuibluePart3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChuiBLUEPart3.MouseDown
        If sender.mousebuttons = MouseButtons.Right Then
            TraiteClicDroitSurChuiBlue(CType(sender, Label))
            Exit Sub
        End If
        If Trim(sender.text) = "2" Then
            Exit Sub
        ElseIf Trim(sender.Text) = "1" Then
            IncrémentePoints(sender)
            ContrôlePoints()
            Exit Sub
        End If
        'incrémente label de la pénalité et ¨PTSRED
        IncrémentePoints(sender)

        If Not LabMaskWARED.Visible Then
            IncrémentePoints(LabWAREDPart3)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        If Not LabMaskWARED.Visible Then
            IncrémentePoints(LabWAREDPart3)
        Else
            IncrémentePoints(LabMaskWARED)
        End If
        ' As in the other chui handlers, red's PTS gets two steps to match the two WA steps for a
        ' first chui.
        IncrémentePoints(LabPTSRED)
        IncrémentePoints(LabPTSRED)
        ContrôlePoints()
    End Sub
#End Region
#Region "Déclare Controls"
#End Region

End Class
