''' <summary>
''' Lets the user rearrange four mats, each a ListBox of entry strings with a time after a colon:
''' entries move between or within lists by drag and drop, a double-click splits an entry's time in
''' two, and clicking two headings swaps their texts. Every edit ends in RecalcTapisXint, which
''' copies the lists back into the shared TabTapis1–4 arrays and rebuilds the heading totals;
''' ButtonOK builds its report from those arrays. Drag state lives in fields: MouseDown hands the
''' source index and drag box to ClicSurUnTapis, the target's DragOver records the drop index and
''' mat number, and the source's MouseMove reads them after DoDragDrop returns.
''' </summary>
Public Class FormRepart4bis

    ''' <summary>
    ''' Heading prefix set in Load from Langue ("Tapis " or "Mat "); every heading rebuilt by
    ''' RecalcTapisXint starts with it.
    ''' </summary>
    Private strTapx As String
    ''' <summary>
    ''' Index of the dragged item in its source list; it is handed to ClicSurUnTapis on MouseDown,
    ''' and MouseMove reads it to pick the item to drag and the original to remove after a move.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Item index under the pointer in the list last hovered, refreshed on every DragOver; -1 when
    ''' no item is under the pointer, in which case DragDrop appends instead of inserting.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' Threshold box around the mouse-down point; Rectangle.Empty means no drag is pending, and
    ''' every MouseUp restores it so a plain click starts no drag.
    ''' </summary>
    Dim dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Origin of the screen working area, captured just before each DoDragDrop so QueryContinueDrag
    ''' can bring the screen mouse position into the coordinates used by Form.DesktopBounds.
    ''' </summary>
    Dim screenOffset As Point
    ''' <summary>
    ''' Cursors loaded from files when a drag starts and disposed once DoDragDrop returns; a failed
    ''' load leaves the drag to run with the default cursors.
    ''' </summary>
    Dim MyNoDropCursor As Cursor
    Dim MyNormalCursor As Cursor
    ''' <summary>
    ''' Tab1 and Tab2 are handed to ClicSurUnTapis with every mouse-down on a list.
    ''' </summary>
    Dim Tab1(), Tab2(), TabTemp(), TabTempBis() As String
    Dim ClicD As Boolean = False
    ''' <summary>
    ''' Passed to ClicSurUnTapis together with CtrlSourceDeClicDroitOrigine on every mouse-down;
    ''' this form does not read either one itself.
    ''' </summary>
    Dim TransfertDroitEnCours As Boolean = False
    Dim CtrlSourceDeClicDroitOrigine As ListBox
    Dim TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' Heading label chosen by the first click of a swap in Label1_Click; Load sets it to Label1 so
    ''' that the Aqua test on the very first click never meets Nothing.
    ''' </summary>
    Dim ControlLabelTemp As Label
    ''' <summary>
    ''' Label1's back color captured in Load; it serves as the unhighlighted color for all four
    ''' headings and is the color restored after a swap.
    ''' </summary>
    Dim CoulStrltextTapis As Color

    ''' <summary>
    ''' Splits the selected entry into two whose times add up to the parsed original. The entry is
    ''' rewritten in place with half the time and prefixed "(1) ", and a second copy holding the
    ''' remainder, prefixed "(2) ", is appended at the end of the list rather than placed next to
    ''' the first.
    ''' </summary>
    Private Sub ListeTapis1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick
        Dim strTextItem As String
        Dim IntTpsItem As Integer
        Dim strItemModifié As String

        ' With nothing selected (SelectedIndex -1) the double-click does nothing.
        If ListeTapis1.SelectedIndex = -1 Then Exit Sub
        strTextItem = ListeTapis1.Items(ListeTapis1.SelectedIndex)
        ' "/" yields a Double and CInt rounds halves to even. 30 minutes gives 15 and 15, but 25
        ' gives 12.5, rounded to 12, and the second part takes the 13 that remain; 27 gives 13.5,
        ' rounded to 14, and the second part 13. The time is read from two characters past the
        ' first colon; with no colon InStr returns 0 and parsing starts at the second character.
        IntTpsItem = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem))) / 2)
        ' Both parts are built from the untouched strTextItem, so the second part never sees the
        ' halved time written into the list.
        strItemModifié = ChangeTempsDansStrCH1avecIntTps(strTextItem, IntTpsItem)
        ListeTapis1.Items(ListeTapis1.SelectedIndex) = "(1) " & strItemModifié
        ' The remainder is CInt of the parsed time minus the first half, so the two parts always
        ' sum to that rounded time: 25 minutes gives 12 and 13.
        ListeTapis1.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strTextItem, CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem)))) - IntTpsItem))
        ' Resyncs TabTapis1–4 and the totals, which also clears the selection in all four lists.
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split as ListeTapis1_DoubleClick, applied to the second list.
    ''' </summary>
    Private Sub ListeTapis2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick
        Dim strTextItem As String
        Dim IntTpsItem As Integer
        Dim strItemModifié As String

        If ListeTapis2.SelectedIndex = -1 Then Exit Sub
        strTextItem = ListeTapis2.Items(ListeTapis2.SelectedIndex)
        IntTpsItem = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem))) / 2)
        strItemModifié = ChangeTempsDansStrCH1avecIntTps(strTextItem, IntTpsItem)
        ListeTapis2.Items(ListeTapis2.SelectedIndex) = "(1) " & strItemModifié
        ListeTapis2.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strTextItem, CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem)))) - IntTpsItem))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split as ListeTapis1_DoubleClick, applied to the third list.
    ''' </summary>
    Private Sub ListeTapis3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis3.DoubleClick
        Dim strTextItem As String
        Dim IntTpsItem As Integer
        Dim strItemModifié As String

        If ListeTapis3.SelectedIndex = -1 Then Exit Sub
        strTextItem = ListeTapis3.Items(ListeTapis3.SelectedIndex)
        IntTpsItem = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem))) / 2)
        strItemModifié = ChangeTempsDansStrCH1avecIntTps(strTextItem, IntTpsItem)
        ListeTapis3.Items(ListeTapis3.SelectedIndex) = "(1) " & strItemModifié
        ListeTapis3.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strTextItem, CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem)))) - IntTpsItem))

        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split as ListeTapis1_DoubleClick, applied to the fourth list.
    ''' </summary>
    Private Sub ListeTapis4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis4.DoubleClick
        Dim strTextItem As String
        Dim IntTpsItem As Integer
        Dim strItemModifié As String

        If ListeTapis4.SelectedIndex = -1 Then Exit Sub
        strTextItem = ListeTapis4.Items(ListeTapis4.SelectedIndex)
        IntTpsItem = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem))) / 2)
        strItemModifié = ChangeTempsDansStrCH1avecIntTps(strTextItem, IntTpsItem)
        ListeTapis4.Items(ListeTapis4.SelectedIndex) = "(1) " & strItemModifié
        ListeTapis4.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strTextItem, CInt(strRetourneTpsDeChEnIntMinutes(Mid(strTextItem, InStr(strTextItem, ":") + 2, Len(strTextItem)))) - IntTpsItem))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Releasing the button empties the drag box, so the next MouseMove starts no drag until
    ''' another MouseDown sets it again.
    ''' </summary>
    Private Sub ListeTapis1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Starts a drag of the entry at indexOfItemUnderMouseToDrag once the left button is held and
    ''' the pointer has left dragBoxFromMouseDown. DoDragDrop blocks while the target's DragOver and
    ''' DragDrop run, so when it returns the copy is already in the target list and only the
    ''' original remains to be removed here.
    ''' </summary>
    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove
        ' If the mouse moves outside the rectangle, start the drag.
        Dim returnEffect As DragDropEffects


        ' Bitwise test, so the drag still starts when another button is held along with the left
        ' one.
        If ((e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left) Then
            ' Both parts are needed: a box must have been set at mouse-down, and the pointer must
            ' now be outside it.
            If (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                'lecture de curseurs personalisés**********
                Try
                    ' Relative file names resolve against the current working directory; a missing
                    ' or unreadable file throws, the empty Catch absorbs it, and Finally still
                    ' runs the drag.
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' do nothing and use default Cursor objects
                Finally

                    ' Taken here, before DoDragDrop, because QueryContinueDrag reads it throughout
                    ' the drag.
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' Copy, Move, Link and Scroll are offered, but DragOver in this form grants
                    ' only Move or None, and a drag cancelled by QueryContinueDrag returns None
                    ' and leaves the source untouched.
                    returnEffect = ListeTapis1.DoDragDrop(ListeTapis1.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    ' intNOtapisEnCoursPendantDrag, written by the last DragOver, tells whether
                    ' the drop landed back in this same list (value 1 here) or in another one.
                    If returnEffect = DragDropEffects.Move Then
                        ' stops items being added and removed at the same time!
                        If intNOtapisEnCoursPendantDrag = 1 Then
                            ' Within one list the inserted copy may shift the original. With
                            ' A,B,C,D, dragging C (index 2) onto A (0) inserts at 0, giving
                            ' C,A,B,C,D, so the original is now at 3 = 2 + 1. Dragging A (0) onto
                            ' C (2) gives A,B,A,C,D and the original stays at 0; an append (drop
                            ' index -1) never shifts it.
                            Select Case True
                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1)
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' Dropped into another list, so this list is unchanged by the drop and
                            ' the original is still at its index.
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        ' DragDrop already resynced after inserting; this pass reflects the
                        ' removal and clears every selection, which is why the selection below is
                        ' set only afterwards.
                        RecalcTapisXint()
                        ' select previous item in list
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ' Selects the entry just above the removed one; when the first entry
                            ' was dragged, the new first entry is selected if any remain.
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis1.Items.Count > 0 Then
                                ' select the first item
                                ListeTapis1.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()

                    ' A move has already resynced the TabTapis arrays and heading totals above;
                    ' any other drag result, cancelled or not, resyncs them here.
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Accepts only string data, and only as a Move. Each call also records the hovered index and
    ''' this list's mat number, which the source's MouseMove reads once DoDragDrop returns.
    ''' </summary>
    Private Sub ListeTapis1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        If (Not (e.Data.GetDataPresent(GetType(System.String)))) Then
            e.Effect = DragDropEffects.None
        Else
            ' A source that does not allow Move gets None. IndexFromPoint below returns -1
            ' (ListBox.NoMatches) when no item is under the pointer, and DragDrop treats that as
            ' an append.
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
            ' gives feedback on where the drop will occur for user benefit
            indexOfItemUnderMouseToDrop = ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
            intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
        End If
    End Sub

    ''' <summary>
    ''' Inserts the dropped string before the hovered entry, or appends it when no entry was
    ''' hovered, then resyncs. It runs inside the source's DoDragDrop call, before the source
    ''' removes its original.
    ''' </summary>
    Private Sub ListeTapis1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop
        ' ensures that the list item index is contained in the data
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            ' Copy is accepted here as well, though DragOver in this form sets only Move or None.
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ' Insert pushes the hovered entry down by one, which is the shift the source's
                    ' MouseMove corrects for when both lists are the same.
                    ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis1.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels the drag as soon as the pointer leaves the form. MousePosition is in screen
    ''' coordinates while DesktopBounds is relative to the working area, so screenOffset is
    ''' subtracted first; with a 40-pixel bar along the top, screen Y 100 becomes 60. A cancel makes
    ''' the source's DoDragDrop return None.
    ''' </summary>
    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag
        Dim sndr As ListBox = CType(sender, ListBox)
        ' CType of a Nothing sender gives Nothing, which this test skips.
        If Not (sndr Is Nothing) Then
            Dim frm As Form = sndr.FindForm()
            If (MousePosition.X - screenOffset.X) < (frm.DesktopBounds.Left) Or (MousePosition.X - screenOffset.X) > (frm.DesktopBounds.Right) Or (MousePosition.Y - screenOffset.Y) < (frm.DesktopBounds.Top) Or (MousePosition.Y - screenOffset.Y) > frm.DesktopBounds.Bottom Then
                ' use Simple cancel
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same drag-box reset as ListeTapis1_MouseUp.
    ''' </summary>
    Private Sub ListeTapis2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Same drag logic as ListeTapis1_MouseMove; here the same-list test compares
    ''' intNOtapisEnCoursPendantDrag with 2.
    ''' </summary>
    Private Sub ListeTapis2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove
        Dim returnEffect As DragDropEffects
        ' If the mouse moves outside the rectangle, start the drag.
        If ((e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left) Then
            If (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                'lecture de curseurs personalisés**********
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' do nothing and use default Cursor objects
                Finally

                    screenOffset = SystemInformation.WorkingArea.Location
                    returnEffect = ListeTapis2.DoDragDrop(ListeTapis2.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    If returnEffect = DragDropEffects.Move Then
                        ' stops items being added and removed at the same time!
                        If intNOtapisEnCoursPendantDrag = 2 Then
                            Select Case True
                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1)
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        ' select previous item in list
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis2.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis2.Items.Count > 0 Then
                                ' select the first item
                                ListeTapis2.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same rule as ListeTapis1_DragOver; records 2 as the hovered mat.
    ''' </summary>
    Private Sub ListeTapis2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver
        If (Not (e.Data.GetDataPresent(GetType(System.String)))) Then
            e.Effect = DragDropEffects.None
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
            ' gives feedback on where the drop will occur for user benefit
            indexOfItemUnderMouseToDrop = ListeTapis2.IndexFromPoint(ListeTapis2.PointToClient(New Point(e.X, e.Y)))
            intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt
        End If
    End Sub

    ''' <summary>
    ''' Same insert-or-append as ListeTapis1_DragDrop, into the second list.
    ''' </summary>
    Private Sub ListeTapis2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop
        ' ensures that the list item index is contained in the data
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ListeTapis2.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis2.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same out-of-form cancel as ListeTapis1_QueryContinueDrag.
    ''' </summary>
    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag
        Dim sndr As ListBox = CType(sender, ListBox)
        If Not (sndr Is Nothing) Then
            Dim frm As Form = sndr.FindForm()
            If (MousePosition.X - screenOffset.X) < (frm.DesktopBounds.Left) Or (MousePosition.X - screenOffset.X) > (frm.DesktopBounds.Right) Or (MousePosition.Y - screenOffset.Y) < (frm.DesktopBounds.Top) Or (MousePosition.Y - screenOffset.Y) > frm.DesktopBounds.Bottom Then
                ' use Simple cancel
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same drag-box reset as ListeTapis1_MouseUp.
    ''' </summary>
    Private Sub ListeTapis3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Same drag logic as ListeTapis1_MouseMove, with 3 as the same-list number.
    ''' </summary>
    Private Sub ListeTapis3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove
        Dim returnEffect As DragDropEffects
        ' If the mouse moves outside the rectangle, start the drag.
        If ((e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left) Then
            If (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                'lecture de curseurs personalisés**********
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' do nothing and use default Cursor objects
                Finally

                    screenOffset = SystemInformation.WorkingArea.Location
                    returnEffect = ListeTapis3.DoDragDrop(ListeTapis3.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    If returnEffect = DragDropEffects.Move Then
                        ' stops items being added and removed at the same time!
                        If intNOtapisEnCoursPendantDrag = 3 Then
                            Select Case True
                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1)
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        ' select previous item in list
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis3.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis3.Items.Count > 0 Then
                                ' select the first item
                                ListeTapis3.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same rule as ListeTapis1_DragOver; records 3 as the hovered mat.
    ''' </summary>
    Private Sub ListeTapis3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragOver
        If (Not (e.Data.GetDataPresent(GetType(System.String)))) Then
            e.Effect = DragDropEffects.None
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
            ' gives feedback on where the drop will occur for user benefit
            indexOfItemUnderMouseToDrop = ListeTapis3.IndexFromPoint(ListeTapis3.PointToClient(New Point(e.X, e.Y)))
            intNOtapisEnCoursPendantDrag = 3 ' tapis sous la souris, qui recevra le dépôt
        End If
    End Sub

    ''' <summary>
    ''' Same insert-or-append as ListeTapis1_DragDrop, into the third list.
    ''' </summary>
    Private Sub ListeTapis3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop
        ' ensures that the list item index is contained in the data
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ListeTapis3.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis3.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same out-of-form cancel as ListeTapis1_QueryContinueDrag.
    ''' </summary>
    Private Sub ListeTapis3_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag
        Dim sndr As ListBox = CType(sender, ListBox)
        If Not (sndr Is Nothing) Then
            Dim frm As Form = sndr.FindForm()
            If (MousePosition.X - screenOffset.X) < (frm.DesktopBounds.Left) Or (MousePosition.X - screenOffset.X) > (frm.DesktopBounds.Right) Or (MousePosition.Y - screenOffset.Y) < (frm.DesktopBounds.Top) Or (MousePosition.Y - screenOffset.Y) > frm.DesktopBounds.Bottom Then
                ' use Simple cancel
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same drag-box reset as ListeTapis1_MouseUp.
    ''' </summary>
    Private Sub ListeTapis4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Same drag logic as ListeTapis1_MouseMove, with 4 as the same-list number.
    ''' </summary>
    Private Sub ListeTapis4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseMove
        Dim returnEffect As DragDropEffects
        ' If the mouse moves outside the rectangle, start the drag.
        If ((e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left) Then
            If (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                'lecture de curseurs personalisés**********
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' do nothing and use default Cursor objects
                Finally

                    screenOffset = SystemInformation.WorkingArea.Location
                    returnEffect = ListeTapis4.DoDragDrop(ListeTapis4.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    If returnEffect = DragDropEffects.Move Then
                        ' stops items being added and removed at the same time!
                        If intNOtapisEnCoursPendantDrag = 4 Then
                            Select Case True
                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1)
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        ' select previous item in list
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis4.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis4.Items.Count > 0 Then
                                ' select the first item
                                ListeTapis4.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same rule as ListeTapis1_DragOver; records 4 as the hovered mat.
    ''' </summary>
    Private Sub ListeTapis4_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragOver
        If (Not (e.Data.GetDataPresent(GetType(System.String)))) Then
            e.Effect = DragDropEffects.None
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
            ' gives feedback on where the drop will occur for user benefit
            indexOfItemUnderMouseToDrop = ListeTapis4.IndexFromPoint(ListeTapis4.PointToClient(New Point(e.X, e.Y)))
            intNOtapisEnCoursPendantDrag = 4 ' tapis sous la souris, qui recevra le dépôt
        End If
    End Sub

    ''' <summary>
    ''' Same insert-or-append as ListeTapis1_DragDrop, into the fourth list.
    ''' </summary>
    Private Sub ListeTapis4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragDrop
        ' ensures that the list item index is contained in the data
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ListeTapis4.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis4.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same out-of-form cancel as ListeTapis1_QueryContinueDrag.
    ''' </summary>
    Private Sub ListeTapis4_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis4.QueryContinueDrag
        Dim sndr As ListBox = CType(sender, ListBox)
        If Not (sndr Is Nothing) Then
            Dim frm As Form = sndr.FindForm()
            If (MousePosition.X - screenOffset.X) < (frm.DesktopBounds.Left) Or (MousePosition.X - screenOffset.X) > (frm.DesktopBounds.Right) Or (MousePosition.Y - screenOffset.Y) < (frm.DesktopBounds.Top) Or (MousePosition.Y - screenOffset.Y) > frm.DesktopBounds.Bottom Then
                ' use Simple cancel
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the four lists from TabTapis1–4 and writes each heading as the prefix, the mat digit,
    ''' " = " and the summed time. ControlLabelTemp and CoulStrltextTapis are set first because
    ''' Label1_Click depends on both, and MiseEnPlaceDesSauvegardesSurDisque runs before any list is
    ''' filled.
    ''' </summary>
    Private Sub FormRepart4BIS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ControlLabelTemp = Label1
        CoulStrltextTapis = Label1.BackColor
        Dim i As Integer
        Dim IntTempsTotal As Integer
        ' Any Langue other than "FR" gets the English texts.
        Select Case Langue
            Case "FR"
                ButtonOK.Text = "Visualiser"
                ButtonRéinit.Text = "Réinit"
                ButtonRet.Text = "Retour"
                ButtonHelp.Text = "Aide"
                strTapx = "Tapis "
            Case Else
                ButtonOK.Text = "Print preview"
                ButtonRéinit.Text = "Reset"
                ButtonRet.Text = "Back"
                ButtonHelp.Text = "Help"
                strTapx = "Mat "
        End Select

        MiseEnPlaceDesSauvegardesSurDisque(Me)
        'calcul du temps total Tapis1
        IntTempsTotal = 0
        ' For an empty array UBound is -1, the loop does not run and the total stays 0.
        For i = 0 To UBound(TabTapis1)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))
        Next
        ' The heading layout matters: RecalcTapisXint and ButtonOK read the mat number as the
        ' single character two places before "=", so a one-digit number followed by one space must
        ' precede "=".
        Label1.Text = strTapx & "1 = " & strTpsShortMinToHm(IntTempsTotal)
        ' The list now matches TabTapis1 entry for entry until the next edit.
        ListeTapis1.Items.AddRange(TabTapis1)

        'calcul du temps total Tapis2
        IntTempsTotal = 0
        For i = 0 To UBound(TabTapis2)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))
        Next
        Label2.Text = strTapx & "2 = " & strTpsShortMinToHm(IntTempsTotal)
        ListeTapis2.Items.AddRange(TabTapis2)

        'calcul du temps total Tapis3
        IntTempsTotal = 0
        For i = 0 To UBound(TabTapis3)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))
        Next
        Label3.Text = strTapx & "3 = " & strTpsShortMinToHm(IntTempsTotal)
        ListeTapis3.Items.AddRange(TabTapis3)

        'calcul du temps total Tapis4
        IntTempsTotal = 0
        For i = 0 To UBound(TabTapis4)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(i))
        Next
        Label4.Text = strTapx & "4 = " & strTpsShortMinToHm(IntTempsTotal)
        ListeTapis4.Items.AddRange(TabTapis4)


    End Sub

    ''' <summary>
    ''' Restores the four lists from TabSave1–4 and rewrites the headings with fixed digits 1–4 and
    ''' totals from strTempsTotalDeTab, which also undoes any heading swap. TabTapis1–4 are not
    ''' resynced here; they keep their previous content until RecalcTapisXint runs again.
    ''' </summary>
    Private Sub ButtonRéinit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click

        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()
        ListeTapis4.Items.Clear()
        ' A save array is loaded only if it has at least one entry and its first entry is not
        ' Nothing; VB string comparison treats an empty string as equal to Nothing here. AndAlso
        ' keeps TabSave1(0) from being read when UBound is -1.
        If UBound(TabSave1) > -1 AndAlso TabSave1(0) <> Nothing Then
            ListeTapis1.Items.AddRange(TabSave1)
        End If
        If UBound(TabSave2) > -1 AndAlso TabSave2(0) <> Nothing Then
            ListeTapis2.Items.AddRange(TabSave2)
        End If
        If UBound(TabSave3) > -1 AndAlso TabSave3(0) <> Nothing Then
            ListeTapis3.Items.AddRange(TabSave3)
        End If
        If UBound(TabSave4) > -1 AndAlso TabSave4(0) <> Nothing Then
            ListeTapis4.Items.AddRange(TabSave4)
        End If
        ' Totals come from the save arrays, including any array skipped above.
        Label1.Text = strTapx & "1 = " & strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx & "2 = " & strTempsTotalDeTab(TabSave2)
        Label3.Text = strTapx & "3 = " & strTempsTotalDeTab(TabSave3)
        Label4.Text = strTapx & "4 = " & strTempsTotalDeTab(TabSave4)

    End Sub

    ''' <summary>
    ''' Clears the selection in all four lists; RecalcTapisXint ends with the same four assignments.
    ''' </summary>
    Private Sub DéSelectionne()
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Closes the form; TabEnr1de4–TabEnr4de4 are written only by ButtonOK, while TabTapis1–4
    ''' already hold every edit.
    ''' </summary>
    Private Sub ButtonRet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Swaps two headings over two clicks: the first click on an unhighlighted heading turns it
    ''' Aqua and remembers it, and the next click on any heading exchanges the texts and restores
    ''' both colors. The heading text carries the mat digit, so a swap changes the number each list
    ''' is reported under; RecalcTapisXint keeps that digit and recomputes only the time.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click
        Select Case True
            ' Second click: the remembered label is still Aqua. Clicking the same heading twice
            ' also lands here, with both texts read from that one label.
            Case ControlLabelTemp.BackColor = Color.Aqua 'second clik
                'intervertir les textes des deux controles Labels
                Dim strText1 As String = ControlLabelTemp.Text 'sauvegarde du texte du premier Label
                Dim strText2 As String = CType(sender, Label).Text 'sauvegarde du texte du second Label
                'intervertir les têtes
                strIntervertitTêtesC1etC2(strText1, strText2)
                ' After strIntervertitTêtesC1etC2 has both strings, they are written back
                ' crosswise: the clicked label gets strText2 and the remembered one strText1.
                CType(sender, Label).Text = strText2
                ControlLabelTemp.Text = strText1
                'remettre les backcolors à la couleur de départ
                ControlLabelTemp.BackColor = CoulStrltextTapis
                CType(sender, Label).BackColor = CoulStrltextTapis
            ' A first click is taken only on a heading that has the base color; a click on a
            ' heading of any other color is ignored.
            Case CType(sender, Label).BackColor = CoulStrltextTapis 'premier clik
                'sauvegarder la couleur des deux labels
                ControlLabelTemp = CType(sender, Label)
                'remettre à l'aqua
                CType(sender, Label).BackColor = Color.Aqua
        End Select
    End Sub

    ''' <summary>
    ''' Copies each list's entries back into TabTapis1–4, recomputes every heading total and clears
    ''' all selections. Every edit path calls it, and it is also handed to ClicSurUnTapis as a
    ''' callback, so the arrays ButtonOK reads follow the lists.
    ''' </summary>
    Private Sub RecalcTapisXint()
        Dim i As Integer
        Dim IntTempsTotal As Integer
        ListeTapis1.Refresh()
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()
        ListeTapis4.Refresh()
        ' Resized to one element first, so an empty list leaves a one-element array whose only
        ' entry is Nothing rather than an empty array; ReDim Preserve then grows it by one slot
        ' per entry.
        ReDim TabTapis1(0)
        For i = 0 To ListeTapis1.Items.Count - 1
            ReDim Preserve TabTapis1(i)
            TabTapis1(i) = ListeTapis1.Items(i).ToString
        Next
        ReDim TabTapis2(0)
        For i = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(i)
            TabTapis2(i) = ListeTapis2.Items(i).ToString
        Next

        ReDim TabTapis3(0)
        For i = 0 To ListeTapis3.Items.Count - 1
            ReDim Preserve TabTapis3(i)
            TabTapis3(i) = ListeTapis3.Items(i).ToString
        Next

        ReDim TabTapis4(0)
        For i = 0 To ListeTapis4.Items.Count - 1
            ReDim Preserve TabTapis4(i)
            TabTapis4(i) = ListeTapis4.Items(i).ToString
        Next

        'calcul du temps total Tapis1
        IntTempsTotal = 0
        ' Sums over the freshly copied array, so the total matches the list as it now stands.
        For i = 0 To UBound(TabTapis1)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))
        Next
        ' The mat digit is read back from the current heading, not assumed: in "Tapis 1 = …", "="
        ' is at position 9 and Mid at 9 - 2 = 7 takes "1"; for "Mat 1 = …" the digit is likewise
        ' two places before "=". This keeps any digit swapped in by Label1_Click.
        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(IntTempsTotal)

        'calcul du temps total Tapis2
        IntTempsTotal = 0
        For i = 0 To UBound(TabTapis2)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))
        Next
        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(IntTempsTotal)

        'calcul du temps total Tapis3
        IntTempsTotal = 0
        For i = 0 To UBound(TabTapis3)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))
        Next
        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(IntTempsTotal)

        'calcul du temps total Tapis4
        IntTempsTotal = 0
        For i = 0 To UBound(TabTapis4)
            IntTempsTotal = IntTempsTotal + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(i))
        Next
        Label4.Text = strTapx & Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(IntTempsTotal)

        'déselectionner tous les items d'un clic droit
        ListeTapis1.SelectedIndex = -1
        ' Callers that want a selection after the resync, like the MouseMove handlers, set it
        ' after this call.
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Copies TabTapis1–4 into TabEnr1de4–TabEnr4de4, records four mats with MàJ_nbx_Tapis, then
    ''' fills a Rept4BIS report field by field through MetChDansItem and shows it modally in Form2.
    ''' The numbers passed to MetChDansItem are item positions in the report: mat digits go to 2, 3,
    ''' 23 and 42, and the totals to 38, 39, 40 and 53.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        'sauvegarder les 4 nouveaux tapis dans les 4 TabEnr de format CH 
        Met_vide_dansTB(TabEnr1de4)
        Met_vide_dansTB(TabEnr2de4)
        Met_vide_dansTB(TabEnr3de4)
        Met_vide_dansTB(TabEnr4de4)

        ' Array.Copy throws ArgumentException if a TabEnr array is shorter than its TabTapis
        ' source; a list last resynced while empty still contributes one entry, Nothing.
        Array.Copy(TabTapis1, TabEnr1de4, TabTapis1.Length)
        Array.Copy(TabTapis2, TabEnr2de4, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de4, TabTapis3.Length)
        Array.Copy(TabTapis4, TabEnr4de4, TabTapis4.Length)


        'définir nbx tapis
        MàJ_nbx_Tapis(Me, 4)

        ' Typed as ReportDocument so its report objects can be looked up by name, starting with
        ' "TextTitre".
        Dim myRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = New Rept4BIS
        Dim myForm2 As New Form2
        Dim ctr As CrystalDecisions.CrystalReports.Engine.TextObject
        'mettre le titre de la compétition sur le report
        ctr = myRpt.ReportDefinition.ReportObjects.Item("TextTitre")
        'affectation du nom de la compétition
        ctr.Text = TitreDeLaCompétition

        Dim StrTapis5, StrTapis6, StrTapis7, StrTapis8 As String
        ' Same digit extraction as RecalcTapisXint, so a swapped heading sends its swapped digit
        ' to the report.
        StrTapis5 = Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) 'enlever le ": mm min"
        StrTapis6 = Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) 'enlever le ": mm min"
        StrTapis7 = Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) 'enlever le ": mm min"
        StrTapis8 = Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) 'enlever le ": mm min"
        MetChDansItem(StrTapis5, 2, myRpt)
        MetChDansItem(StrTapis6, 3, myRpt)
        MetChDansItem(StrTapis7, 23, myRpt)
        MetChDansItem(StrTapis8, 42, myRpt)

        'mettre les temps totaux par Tapis dans le rapport
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis1)), 38, myRpt)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis2)), 39, myRpt)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis3)), 40, myRpt)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis4)), 53, myRpt)

        ' définition des tableaux de positions des items dans le report
        Dim TabPositionTête1Ligne23() As Integer
        Dim TabPositionTête2Ligne23() As Integer
        Dim TabPositionTête3Ligne23() As Integer
        Dim TabPositionTête4Ligne23() As Integer
        Dim compteur, compteurT1, compteurT2, compteurT3, compteurT4 As Integer

        ' Each table holds five rows of two report positions, the head of an entry followed by its
        ' tail.
        TabPositionTête1Ligne23 = New Integer() {4, 5, 6, 7, 8, 9, 10, 19, 37, 36} 'item qui contient le nb de coureurs
        TabPositionTête2Ligne23 = New Integer() {17, 16, 15, 14, 13, 12, 11, 20, 35, 34}
        TabPositionTête3Ligne23 = New Integer() {30, 29, 28, 27, 26, 25, 24, 31, 33, 32}
        TabPositionTête4Ligne23 = New Integer() {49, 48, 47, 46, 45, 44, 43, 50, 52, 51}

        compteur = 0
        ' Fills rows 0 to 4: for row compteur the head goes to table index 2·compteur and the tail
        ' to 2·compteur + 1, so row 2 of the first mat writes to items 8 and 9. Entries past index
        ' 4 are not placed on the report.
        Do
            compteurT1 = compteur * 2
            compteurT2 = (compteur * 2) + 1

            ' UBound > compteur - 1 holds exactly when an entry exists at index compteur;
            ' otherwise both fields of the row get empty strings.
            If UBound(TabTapis1) > compteur - 1 Then
                MetChDansItem(strTêteSeule(TabTapis1(compteur)), TabPositionTête1Ligne23(compteurT1), myRpt)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(compteur)), TabPositionTête1Ligne23(compteurT2), myRpt)
            Else
                MetChDansItem("", TabPositionTête1Ligne23(compteurT1), myRpt)
                MetChDansItem("", TabPositionTête1Ligne23(compteurT2), myRpt)
            End If

            If UBound(TabTapis2) > compteur - 1 Then
                MetChDansItem(strTêteSeule(TabTapis2(compteur)), TabPositionTête2Ligne23(compteurT1), myRpt)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(compteur)), TabPositionTête2Ligne23(compteurT2), myRpt)
            Else
                MetChDansItem("", TabPositionTête2Ligne23(compteurT1), myRpt)
                MetChDansItem("", TabPositionTête2Ligne23(compteurT2), myRpt)
            End If

            If UBound(TabTapis3) > compteur - 1 Then
                MetChDansItem(strTêteSeule(TabTapis3(compteur)), TabPositionTête3Ligne23(compteurT1), myRpt)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(compteur)), TabPositionTête3Ligne23(compteurT2), myRpt)
            Else
                MetChDansItem("", TabPositionTête3Ligne23(compteurT1), myRpt)
                MetChDansItem("", TabPositionTête3Ligne23(compteurT2), myRpt)
            End If

            If UBound(TabTapis4) > compteur - 1 Then
                MetChDansItem(strTêteSeule(TabTapis4(compteur)), TabPositionTête4Ligne23(compteurT1), myRpt)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis4(compteur)), TabPositionTête4Ligne23(compteurT2), myRpt)
            Else
                MetChDansItem("", TabPositionTête4Ligne23(compteurT1), myRpt)
                MetChDansItem("", TabPositionTête4Ligne23(compteurT2), myRpt)
            End If

            compteur = compteur + 1
        Loop Until compteur > 4
        'Pour afficher
        myForm2.CrystalReportViewer1.ReportSource = myRpt
        ' ShowDialog blocks until the viewer closes, after which the viewer form is disposed.
        myForm2.ShowDialog()
        myForm2.Dispose()
    End Sub

    ''' <summary>
    ''' Hides this form while the help form is shown modally, then shows it again and disposes the
    ''' help form.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim FormHelp As New FormAide
        Me.Hide()
        FormHelp.ShowDialog()
        Me.Show()
        FormHelp.Dispose()
    End Sub

    ''' <summary>
    ''' Each MouseDown handler forwards its list and mat number to ListeTapisX_MouseDown.
    ''' </summary>
    Private Sub ListeTapis1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseDown
        ListeTapisX_MouseDown(ListeTapis1, e, 1)
    End Sub

    Private Sub ListeTapis2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseDown
        ListeTapisX_MouseDown(ListeTapis2, e, 2)
    End Sub

    Private Sub ListeTapis3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseDown
        ListeTapisX_MouseDown(ListeTapis3, e, 3)
    End Sub

    Private Sub ListeTapis4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseDown
        ListeTapisX_MouseDown(ListeTapis4, e, 4)
    End Sub

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ' The form's own fields go along with the list, so ClicSurUnTapis works with this screen's
        ' drag index, drag box, right-transfer state and Tab1/Tab2, with RecalcTapisXint as its
        ' callback. The MouseMove handlers start a drag only once dragBoxFromMouseDown is no
        ' longer Rectangle.Empty.
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
