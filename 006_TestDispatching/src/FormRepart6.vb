''' <summary>
''' Distributes timed entries across six list boxes and prepares a print preview of the result. Each
''' list holds text entries with a time after ": ". The user can split an entry in two by
''' double-clicking it, drag entries within a list or between lists, swap label heads by clicking
''' two labels, reset the lists from TabSave1 to TabSave6, and open a report preview. A drag is
''' shared work between handlers: the source list's mouse-down, through ClicSurUnTapis, and its
''' MouseMove start the drag; the target list's DragOver records the drop index and list number; the
''' target's DragDrop inserts the entry; and after DoDragDrop returns, the source removes the
''' original. RecalcTapisXint copies every list into TabTapis1 to TabTapis6 and rewrites the label
''' totals, and the report button reads those arrays, so each list change goes through it.
''' </summary>
Public Class FormRepart6


    ''' <summary>
    ''' Label prefix, chosen in Load from Langue. RecalcTapisXint rebuilds every label from this
    ''' prefix, so it must be set before any recalculation runs.
    ''' </summary>
    Private strTapx As String
    ''' <summary>
    ''' Index of the entry in the source list. It is handed to ClicSurUnTapis on each mouse-down and
    ''' is not assigned anywhere else in this form. MouseMove uses it both to pick the dragged entry
    ''' and to remove the original once a move succeeds.
    ''' </summary>
    Private indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Set by whichever list's DragOver ran last, from IndexFromPoint. It is -1 when the pointer is
    ''' over the empty area below the last entry. All six lists share this one field, so after a
    ''' drop it describes the target list, not the source.
    ''' </summary>
    Private indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' Zero-size drag threshold area. MouseUp resets it to Rectangle.Empty, and a drag starts only
    ''' while it is non-empty and the pointer has left it. It is otherwise filled only through the
    ''' ClicSurUnTapis call.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Origin of the screen working area, captured just before each drag. QueryContinueDrag
    ''' subtracts it from the mouse position to compare against the form's DesktopBounds.
    ''' </summary>
    Private screenOffset As Point
    Private MyNoDropCursor As Cursor 'Curseur de Drag 'No Drop'
    ''' <summary>
    ''' Both cursors are loaded from .cur files just before each drag and disposed as soon as
    ''' DoDragDrop returns.
    ''' </summary>
    Private MyNormalCursor As Cursor
    ''' <summary>
    ''' Tab1 and Tab2 are handed to ClicSurUnTapis on every mouse-down; this form does not read them
    ''' itself.
    ''' </summary>
    Dim Tab1(), Tab2(), TabTemp(), TabTempBIS() As String
    ''' <summary>
    ''' Passed, together with CtrlSourceDeClicDroitOrigine, to ClicSurUnTapis on each mouse-down, so
    ''' their values carry over from one mouse-down to the next, even across different lists.
    ''' </summary>
    Private TransfertDroitEnCours As Boolean = False
    Private CtrlSourceDeClicDroitOrigine As ListBox
    Dim TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' First label of a two-click swap. Load sets it to Label1 so that Label1_Click can test its
    ''' BackColor before the user has picked any label.
    ''' </summary>
    Dim ControlLabelTemp As Label
    ''' <summary>
    ''' Label1's back color as captured in Load, before any label is tinted. Label1_Click uses it
    ''' both to recognise an unselected label and to restore labels after a swap.
    ''' </summary>
    Dim CoulStrltextTapis As Color

    Public Sub New()
        InitializeComponent()
        ' The MouseDown handlers are attached here rather than with Handles. This must come after
        ' InitializeComponent, because the list boxes exist only from that point. Each handler
        ' forwards to ListeTapisX_MouseDown with its own list number.
        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
        AddHandler ListeTapis2.MouseDown, AddressOf ListeTapis2_MouseDown
        AddHandler ListeTapis3.MouseDown, AddressOf ListeTapis3_MouseDown
        AddHandler ListeTapis4.MouseDown, AddressOf ListeTapis4_MouseDown
        AddHandler ListeTapis5.MouseDown, AddressOf ListeTapis5_MouseDown
        AddHandler ListeTapis6.MouseDown, AddressOf ListeTapis6_MouseDown
    End Sub

    ''' <summary>
    ''' Splits the selected entry into two entries whose times add up to the original time.
    ''' </summary>
    Private Sub ListeTapis1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick
        Dim intDemiTps As Integer
        Dim strLaNouvCh As String
        Dim strSelItem As String
        ' A double-click with nothing selected does nothing.
        If ListeTapis1.SelectedIndex = -1 Then Exit Sub
        strSelItem = ListeTapis1.Items(ListeTapis1.SelectedIndex)
        ' The time text is taken from two characters after the first colon to the end; Len just
        ' makes Mid run to the end. The Integer result of "/" is a Double and is rounded into
        ' intDemiTps with banker's rounding. For example, 45 minutes gives 22.5, which rounds to
        ' 22, so the halves are 22 and 23; 35 gives 17.5, which rounds to 18, so the halves are 18
        ' and 17.
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) / 2
        ' The helper receives the whole original text and the new minute count; the result becomes
        ' the first half.
        strLaNouvCh = ChangeTempsDansStrCH1avecIntTps(strSelItem, intDemiTps)
        ' The selected entry is replaced in place by its first half, tagged "(1) ". The second
        ' half, tagged "(2) ", is appended at the end of the same list, not placed next to the
        ' first. Both halves are built from the original text; the second takes the rest of the time.
        ListeTapis1.Items.Item(ListeTapis1.SelectedIndex) = "(1) " & strLaNouvCh
        ' The total is parsed again from the original text and the first half is subtracted from
        ' it, so the two halves always sum to the original time, even when it is odd.
        ListeTapis1.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strSelItem, strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) - intDemiTps))
        ' Syncs TabTapis1 and the label total with the new list contents, and clears all
        ' selections.
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Same split as for list 1, applied to list 2.
    ''' </summary>
    Private Sub ListeTapis2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick
        Dim intDemiTps As Integer
        Dim strLaNouvCh As String
        Dim strSelItem As String
        If ListeTapis2.SelectedIndex = -1 Then Exit Sub
        strSelItem = ListeTapis2.Items(ListeTapis2.SelectedIndex)
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) / 2
        strLaNouvCh = ChangeTempsDansStrCH1avecIntTps(strSelItem, intDemiTps)
        ListeTapis2.Items.Item(ListeTapis2.SelectedIndex) = "(1) " & strLaNouvCh
        ListeTapis2.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strSelItem, strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) - intDemiTps))
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Same split as for list 1, applied to list 3.
    ''' </summary>
    Private Sub ListeTapis3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis3.DoubleClick
        Dim intDemiTps As Integer
        Dim strLaNouvCh As String
        Dim strSelItem As String
        If ListeTapis3.SelectedIndex = -1 Then Exit Sub
        strSelItem = ListeTapis3.Items(ListeTapis3.SelectedIndex)
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) / 2
        strLaNouvCh = ChangeTempsDansStrCH1avecIntTps(strSelItem, intDemiTps)
        ListeTapis3.Items.Item(ListeTapis3.SelectedIndex) = "(1) " & strLaNouvCh
        ListeTapis3.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strSelItem, strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) - intDemiTps))
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Same split as for list 1, applied to list 4.
    ''' </summary>
    Private Sub ListeTapis4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis4.DoubleClick
        Dim intDemiTps As Integer
        Dim strLaNouvCh As String
        Dim strSelItem As String
        If ListeTapis4.SelectedIndex = -1 Then Exit Sub
        strSelItem = ListeTapis4.Items(ListeTapis4.SelectedIndex)
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) / 2
        strLaNouvCh = ChangeTempsDansStrCH1avecIntTps(strSelItem, intDemiTps)
        ListeTapis4.Items.Item(ListeTapis4.SelectedIndex) = "(1) " & strLaNouvCh
        ListeTapis4.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strSelItem, strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) - intDemiTps))
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Same split as for list 1, applied to list 5.
    ''' </summary>
    Private Sub ListeTapis5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis5.DoubleClick
        Dim intDemiTps As Integer
        Dim strLaNouvCh As String
        Dim strSelItem As String
        If ListeTapis5.SelectedIndex = -1 Then Exit Sub
        strSelItem = ListeTapis5.Items(ListeTapis5.SelectedIndex)
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) / 2
        strLaNouvCh = ChangeTempsDansStrCH1avecIntTps(strSelItem, intDemiTps)
        ListeTapis5.Items.Item(ListeTapis5.SelectedIndex) = "(1) " & strLaNouvCh
        ListeTapis5.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strSelItem, strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) - intDemiTps))
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Same split as for list 1, applied to list 6.
    ''' </summary>
    Private Sub ListeTapis6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis6.DoubleClick
        Dim intDemiTps As Integer
        Dim strLaNouvCh As String
        Dim strSelItem As String
        If ListeTapis6.SelectedIndex = -1 Then Exit Sub
        strSelItem = ListeTapis6.Items(ListeTapis6.SelectedIndex)
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) / 2
        strLaNouvCh = ChangeTempsDansStrCH1avecIntTps(strSelItem, intDemiTps)
        ListeTapis6.Items.Item(ListeTapis6.SelectedIndex) = "(1) " & strLaNouvCh
        ListeTapis6.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strSelItem, strRetourneTpsDeChEnIntMinutes(Mid(strSelItem, InStr(strSelItem, ":") + 2, Len(strSelItem))) - intDemiTps))
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Releasing the button before the pointer leaves the drag area cancels the pending drag start.
    ''' </summary>
    Private Sub ListeTapis1_MouseUp(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    ''' <summary>
    ''' Starts a drag of the entry picked at mouse-down and, once the drag ends, removes that entry
    ''' from this list if it was moved.
    ''' </summary>
    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            ' The drag begins only after the left button is held and the pointer has left the area
            ' recorded at mouse-down. The non-short-circuit And is harmless here, because Contains
            ' on an empty rectangle simply returns False.
            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                ' The drag runs in Finally, so it happens whether or not the cursor files load;
                ' the empty Catch swallows a load failure.
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    ' Captured at each drag, so that QueryContinueDrag works with the current
                    ' working-area position.
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' DoDragDrop blocks until the entry is dropped or the drag is cancelled. The
                    ' DragOver handlers in this form only ever grant Move or None, so a drop on
                    ' any of the six lists returns Move.
                    Dim dropEffect As DragDropEffects = _
                        ListeTapis1.DoDragDrop(ListeTapis1.Items( _
                        Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                    If dropEffect = DragDropEffects.Move Then
                        ' List 1 was the last list hovered, so the drop went back into this list.
                        ' The target's DragDrop has already inserted the copy, which can shift the
                        ' original.
                        If intNOtapisEnCoursPendantDrag = 1 Then
                            Select Case True
                                ' If the drop was at or after the original, or at the end (-1),
                                ' the insert left the original where it was. For example, dragging
                                ' entry 1 to position 4 inserts at 4, and the original stays at 1.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' If the drop was before the original, the insert pushed it down
                                ' by one. For example, dragging entry 4 to position 1 inserts at
                                ' 1, the original moves to 5, and RemoveAt(5) removes it.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' The drop landed in another list, so this list's indices are
                            ' unchanged.
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        ' RecalcTapisXint clears every selection, so the new selection must be set
                        ' after it.
                        RecalcTapisXint()
                        ' Selects the entry that was just above the removed one. If the first
                        ' entry was removed, the new first entry is selected, unless the list is
                        ' now empty.
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis1.Items.Count > 0 Then
                                ListeTapis1.SelectedIndex = 0
                            End If
                        End If
                    End If
                    ' Each drag creates new cursors, so they are disposed here rather than kept
                    ' for the next drag.
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If
                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    ' A move has already recalculated after RemoveAt above; any other drag result
                    ' recalculates here.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' During a drag over list 1, accepts only string data and grants Move only if the source
    ''' allows it.
    ''' </summary>
    Private Sub ListeTapis1_DragOver(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = _
           DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        ' The drag position arrives in screen coordinates and is converted to list coordinates.
        ' IndexFromPoint returns -1 below the last entry, which DragDrop treats as "append" and
        ' MouseMove treats like a drop after the original.
        indexOfItemUnderMouseToDrop = _
    ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' Inserts the dropped text into list 1 at the recorded index, or appends it at -1. This
    ''' happens before the source's MouseMove removes the original, which is why MouseMove adjusts
    ''' its index.
    ''' </summary>
    Private Sub ListeTapis1_DragDrop(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim selected As Object = e.Data.GetData(GetType(System.String))
            ' Copy is also accepted, although this form's DragOver only ever grants Move.
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    Me.ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, selected)
                    RecalcTapisXint()
                Else
                    Me.ListeTapis1.Items.Add(selected)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels the drag as soon as the pointer leaves the form. DoDragDrop then returns None, so
    ''' the source keeps its entry.
    ''' </summary>
    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not (myListBox Is Nothing) Then
            Dim theForm As Form = myListBox.FindForm
            ' Subtracting the working-area origin converts screen coordinates into the desktop
            ' coordinates used by DesktopBounds. For example, with the working area starting at
            ' (0,40), a pointer at screen y 100 is compared as y 60.
            If ((System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                < theForm.DesktopBounds.Left Or _
                (System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                > theForm.DesktopBounds.Right Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                < theForm.DesktopBounds.Top Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                > theForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels a pending drag start on list 2.
    ''' </summary>
    Private Sub ListeTapis2_MouseUp(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    ''' <summary>
    ''' Drag source for list 2; same flow as list 1, with 2 as the same-list test.
    ''' </summary>
    Private Sub ListeTapis2_MouseMove(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                        ListeTapis2.DoDragDrop(ListeTapis2.Items( _
                        Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                    If dropEffect = DragDropEffects.Move Then
                        ' A value of 2 means the last list hovered was this one, so the index
                        ' adjustment for an insert in the same list applies.
                        If intNOtapisEnCoursPendantDrag = 2 Then
                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis2.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis2.Items.Count > 0 Then
                                ListeTapis2.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If
                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    ' A move has already recalculated after RemoveAt above; any other drag result
                    ' recalculates here.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drop feedback for list 2; records the drop index and marks list 2 as the target.
    ''' </summary>
    Private Sub ListeTapis2_DragOver(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = _
           DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = _
    ListeTapis2.IndexFromPoint(ListeTapis2.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' Inserts or appends the dropped text in list 2, then resyncs arrays and labels.
    ''' </summary>
    Private Sub ListeTapis2_DragDrop(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim selected As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    Me.ListeTapis2.Items.Insert(indexOfItemUnderMouseToDrop, selected)
                    RecalcTapisXint()
                Else
                    Me.ListeTapis2.Items.Add(selected)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels a drag from list 2 once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not (myListBox Is Nothing) Then
            Dim theForm As Form = myListBox.FindForm
            If ((System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                < theForm.DesktopBounds.Left Or _
                (System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                > theForm.DesktopBounds.Right Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                < theForm.DesktopBounds.Top Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                > theForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels a pending drag start on list 3.
    ''' </summary>
    Private Sub ListeTapis3_MouseUp(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    ''' <summary>
    ''' Drag source for list 3; same flow as list 1, with 3 as the same-list test.
    ''' </summary>
    Private Sub ListeTapis3_MouseMove(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                        ListeTapis3.DoDragDrop(ListeTapis3.Items( _
                        Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 3 Then
                            Select Case True
                                ' Dropped at or after the original in list 3, so the original
                                ' index is still valid.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis3.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis3.Items.Count > 0 Then
                                ListeTapis3.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If
                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    Private Sub ListeTapis3_DragOver(ByVal sender As Object, _
 ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragOver
        ' Only string data can be dropped on list 3.
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = _
           DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = _
    ListeTapis3.IndexFromPoint(ListeTapis3.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 3 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' Inserts or appends the dropped text in list 3, then resyncs arrays and labels.
    ''' </summary>
    Private Sub ListeTapis3_DragDrop(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim selected As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    Me.ListeTapis3.Items.Insert(indexOfItemUnderMouseToDrop, selected)
                    RecalcTapisXint()
                Else
                    Me.ListeTapis3.Items.Add(selected)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels a drag from list 3 once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis3_QueryContinueDrag(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not (myListBox Is Nothing) Then
            Dim theForm As Form = myListBox.FindForm
            If ((System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                < theForm.DesktopBounds.Left Or _
                (System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                > theForm.DesktopBounds.Right Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                < theForm.DesktopBounds.Top Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                > theForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels a pending drag start on list 4.
    ''' </summary>
    Private Sub ListeTapis4_MouseUp(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    ''' <summary>
    ''' Drag source for list 4; same flow as list 1, with 4 as the same-list test.
    ''' </summary>
    Private Sub ListeTapis4_MouseMove(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                        ListeTapis4.DoDragDrop(ListeTapis4.Items( _
                        Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 4 Then
                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis4.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis4.Items.Count > 0 Then
                                ListeTapis4.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If
                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drop feedback for list 4; records the drop index and marks list 4 as the target.
    ''' </summary>
    Private Sub ListeTapis4_DragOver(ByVal sender As Object, _
ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = _
           DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = _
    ListeTapis4.IndexFromPoint(ListeTapis4.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 4 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' Inserts or appends the dropped text in list 4, then resyncs arrays and labels.
    ''' </summary>
    Private Sub ListeTapis4_DragDrop(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim selected As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    Me.ListeTapis4.Items.Insert(indexOfItemUnderMouseToDrop, selected)
                    RecalcTapisXint()
                Else
                    Me.ListeTapis4.Items.Add(selected)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels a drag from list 4 once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis4_QueryContinueDrag(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis4.QueryContinueDrag
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not (myListBox Is Nothing) Then
            Dim theForm As Form = myListBox.FindForm
            If ((System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                < theForm.DesktopBounds.Left Or _
                (System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                > theForm.DesktopBounds.Right Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                < theForm.DesktopBounds.Top Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                > theForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels a pending drag start on list 5.
    ''' </summary>
    Private Sub ListeTapis5_MouseUp(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    ''' <summary>
    ''' Drag source for list 5; same flow as list 1, with 5 as the same-list test.
    ''' </summary>
    Private Sub ListeTapis5_MouseMove(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                        ListeTapis5.DoDragDrop(ListeTapis5.Items( _
                        Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 5 Then
                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' The drop went to another list, so list 5's indices are untouched.
                            ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis5.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis5.Items.Count > 0 Then
                                ListeTapis5.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If
                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drop feedback for list 5; records the drop index and marks list 5 as the target.
    ''' </summary>
    Private Sub ListeTapis5_DragOver(ByVal sender As Object, _
ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = _
           DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = _
    ListeTapis5.IndexFromPoint(ListeTapis5.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 5 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' Inserts or appends the dropped text in list 5, then resyncs arrays and labels.
    ''' </summary>
    Private Sub ListeTapis5_DragDrop(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim selected As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    Me.ListeTapis5.Items.Insert(indexOfItemUnderMouseToDrop, selected)
                    RecalcTapisXint()
                Else
                    Me.ListeTapis5.Items.Add(selected)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels a drag from list 5 once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis5_QueryContinueDrag(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis5.QueryContinueDrag
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not (myListBox Is Nothing) Then
            Dim theForm As Form = myListBox.FindForm
            If ((System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                < theForm.DesktopBounds.Left Or _
                (System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                > theForm.DesktopBounds.Right Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                < theForm.DesktopBounds.Top Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                > theForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels a pending drag start on list 6.
    ''' </summary>
    Private Sub ListeTapis6_MouseUp(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis6.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    ''' <summary>
    ''' Drag source for list 6; same flow as list 1, with 6 as the same-list test.
    ''' </summary>
    Private Sub ListeTapis6_MouseMove(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis6.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                        ListeTapis6.DoDragDrop(ListeTapis6.Items( _
                        Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 6 Then
                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis6.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis6.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis6.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ' Selects the entry above the moved one. This follows RecalcTapisXint,
                            ' which clears selections.
                            ListeTapis6.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis6.Items.Count > 0 Then
                                ListeTapis6.SelectedIndex = 0
                            End If
                        End If
                    End If
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If
                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drop feedback for list 6; records the drop index and marks list 6 as the target.
    ''' </summary>
    Private Sub ListeTapis6_DragOver(ByVal sender As Object, _
ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis6.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = _
           DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = _
    ListeTapis6.IndexFromPoint(ListeTapis6.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 6 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' Inserts or appends the dropped text in list 6, then resyncs arrays and labels.
    ''' </summary>
    Private Sub ListeTapis6_DragDrop(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis6.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim selected As Object = e.Data.GetData(GetType(System.String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    Me.ListeTapis6.Items.Insert(indexOfItemUnderMouseToDrop, selected)
                    RecalcTapisXint()
                Else
                    Me.ListeTapis6.Items.Add(selected)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels a drag from list 6 once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis6_QueryContinueDrag(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis6.QueryContinueDrag
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not (myListBox Is Nothing) Then
            Dim theForm As Form = myListBox.FindForm
            If ((System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                < theForm.DesktopBounds.Left Or _
                (System.Windows.Forms.Control.MousePosition.X - screenOffset.X) _
                > theForm.DesktopBounds.Right Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                < theForm.DesktopBounds.Top Or _
                (System.Windows.Forms.Control.MousePosition.Y - screenOffset.Y) _
                > theForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the button texts and label prefix for the language, then fills each list and its total
    ''' label from TabTapis1 to TabTapis6.
    ''' </summary>
    Private Sub FormTest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ControlLabelTemp = Label1
        ' Captured before any label is tinted, so it holds the normal color used by the swap
        ' gesture.
        CoulStrltextTapis = Label1.BackColor
        Dim intsomme As Integer
        Dim ix As Integer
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
        ' Runs before the lists are filled from the TabTapis arrays.
        MiseEnPlaceDesSauvegardesSurDisque(Me)
        intsomme = 0
        ' An array with UBound -1 skips the loop and shows a zero total.
        For ix = 0 To UBound((TabTapis1), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(ix))
        Next ix
        ' Labels must keep the form "prefix N = total" with a single-digit N. RecalcTapisXint and
        ' ButtonOK read the character two places before "=". For example, in "Tapis 1 = ...", "="
        ' is at position 9, and position 7 is "1".
        Label1.Text = strTapx & "1 = " & strTpsShortMinToHm(intsomme)
        ListeTapis1.Items.AddRange(TabTapis1)
        intsomme = 0
        For ix = 0 To UBound((TabTapis2), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(ix))
        Next ix
        Label2.Text = strTapx & "2 = " & strTpsShortMinToHm(intsomme)
        ListeTapis2.Items.AddRange(TabTapis2)
        intsomme = 0
        For ix = 0 To UBound((TabTapis3), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(ix))
        Next ix
        Label3.Text = strTapx & "3 = " & strTpsShortMinToHm(intsomme)
        ListeTapis3.Items.AddRange(TabTapis3)
        intsomme = 0
        For ix = 0 To UBound((TabTapis4), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(ix))
        Next ix
        Label4.Text = strTapx & "4 = " & strTpsShortMinToHm(intsomme)
        ListeTapis4.Items.AddRange(TabTapis4)
        intsomme = 0
        For ix = 0 To UBound((TabTapis5), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(ix))
        Next ix
        Label5.Text = strTapx & "5 = " & strTpsShortMinToHm(intsomme)
        ListeTapis5.Items.AddRange(TabTapis5)
        intsomme = 0
        For ix = 0 To UBound((TabTapis6), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis6(ix))
        Next ix
        Label6.Text = strTapx & "6 = " & strTpsShortMinToHm(intsomme)
        ListeTapis6.Items.AddRange(TabTapis6)
    End Sub
    ''' <summary>
    ''' Replaces the contents of all six lists with the saved arrays and recomputes the label totals
    ''' from them.
    ''' </summary>
    Private Sub ButtonRéinit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click
        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()
        ListeTapis4.Items.Clear()
        ListeTapis5.Items.Clear()
        ListeTapis6.Items.Clear()
        ' A saved array counts as empty when it has no elements or when its first element is
        ' Nothing. Because VB compares strings with Nothing as equal to "", a first element of ""
        ' also leaves that list empty.
        If UBound((TabSave1), 1) > -1 AndAlso TabSave1(0) <> Nothing Then
            ListeTapis1.Items.AddRange(TabSave1)
        End If
        If UBound((TabSave2), 1) > -1 AndAlso TabSave2(0) <> Nothing Then
            ListeTapis2.Items.AddRange(TabSave2)
        End If
        If UBound((TabSave3), 1) > -1 AndAlso TabSave3(0) <> Nothing Then
            ListeTapis3.Items.AddRange(TabSave3)
        End If
        If UBound((TabSave4), 1) > -1 AndAlso TabSave4(0) <> Nothing Then
            ListeTapis4.Items.AddRange(TabSave4)
        End If
        If UBound((TabSave5), 1) > -1 AndAlso TabSave5(0) <> Nothing Then
            ListeTapis5.Items.AddRange(TabSave5)
        End If
        If UBound((TabSave6), 1) > -1 AndAlso TabSave6(0) <> Nothing Then
            ListeTapis6.Items.AddRange(TabSave6)
        End If
        ' The totals come from the saved arrays, so lists that were left empty still get a label.
        ' This handler does not call RecalcTapisXint, so TabTapis1 to TabTapis6 and the selections
        ' stay as they were.
        Label1.Text = strTapx & "1 = " & strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx & "2 = " & strTempsTotalDeTab(TabSave2)
        Label3.Text = strTapx & "3 = " & strTempsTotalDeTab(TabSave3)
        Label4.Text = strTapx & "4 = " & strTempsTotalDeTab(TabSave4)
        Label5.Text = strTapx & "5 = " & strTempsTotalDeTab(TabSave5)
        Label6.Text = strTapx & "6 = " & strTempsTotalDeTab(TabSave6)
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to -1 leaves each of the six lists with nothing selected.
    ''' </summary>
    Private Sub DéSelectionne()
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1
        ListeTapis6.SelectedIndex = -1
    End Sub

    Private Sub ButtonRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Two-click swap between labels. The first click on an untinted label tints it Aqua and
    ''' remembers it. The next click on any label, including the same one, passes both label texts
    ''' to strIntervertitTêtesC1etC2 and restores both colors.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label5.Click, Label6.Click, Label4.Click
        Select Case True
            ' A tinted first label means this is the second click. This case is tested first, so
            ' that second click completes the swap even when it lands on an untinted label.
            Case ControlLabelTemp.BackColor = System.Drawing.Color.Aqua
                strIntervertitTêtesC1etC2(ControlLabelTemp.Text, CType(sender, Label).Text)
                ControlLabelTemp.BackColor = CoulStrltextTapis
                CType(sender, Label).BackColor = CoulStrltextTapis
            ' A label in any color other than the normal one or Aqua matches neither case, and the
            ' click is ignored.
            Case CType(sender, Label).BackColor = CoulStrltextTapis
                ControlLabelTemp = sender
                CType(sender, Label).BackColor = System.Drawing.Color.Aqua
        End Select
    End Sub
    ''' <summary>
    ''' Rebuilds TabTapis1 to TabTapis6 from the lists, rewrites the six label totals, and clears
    ''' every selection. Callers that want a selection set it afterwards.
    ''' </summary>
    Private Sub RecalcTapisXint()
        Dim ix As Integer
        Dim intsomme As Integer
        ListeTapis1.Refresh()
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()
        ListeTapis4.Refresh()
        ListeTapis5.Refresh()
        ListeTapis6.Refresh()
        ' ReDim to one element and then grow with ReDim Preserve. An empty list therefore still
        ' leaves a one-element array whose only element is Nothing, and the sum loop and ButtonOK
        ' both see UBound 0.
        ReDim TabTapis1(0)
        For ix = 0 To ListeTapis1.Items.Count - 1
            ReDim Preserve TabTapis1(ix)
            TabTapis1(ix) = ListeTapis1.Items.Item(ix).ToString
        Next ix
        ReDim TabTapis2(0)
        For ix = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(ix)
            TabTapis2(ix) = ListeTapis2.Items.Item(ix).ToString
        Next ix
        ReDim TabTapis3(0)
        For ix = 0 To ListeTapis3.Items.Count - 1
            ReDim Preserve TabTapis3(ix)
            TabTapis3(ix) = ListeTapis3.Items.Item(ix).ToString
        Next ix
        ReDim TabTapis4(0)
        For ix = 0 To ListeTapis4.Items.Count - 1
            ReDim Preserve TabTapis4(ix)
            TabTapis4(ix) = ListeTapis4.Items.Item(ix).ToString
        Next ix
        ReDim TabTapis5(0)
        For ix = 0 To ListeTapis5.Items.Count - 1
            ReDim Preserve TabTapis5(ix)
            TabTapis5(ix) = ListeTapis5.Items.Item(ix).ToString
        Next ix
        ReDim TabTapis6(0)
        For ix = 0 To ListeTapis6.Items.Count - 1
            ReDim Preserve TabTapis6(ix)
            TabTapis6(ix) = ListeTapis6.Items.Item(ix).ToString
        Next ix
        intsomme = 0
        For ix = 0 To UBound((TabTapis1), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(ix))
        Next ix
        ' Keeps the list digit already in the label and replaces only the prefix and the total.
        ' For example, "Mat 3 = ..." has "=" at position 7, which gives digit "3" at position 5.
        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intsomme)
        intsomme = 0
        For ix = 0 To UBound((TabTapis2), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(ix))
        Next ix
        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intsomme)
        intsomme = 0
        For ix = 0 To UBound((TabTapis3), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(ix))
        Next ix
        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intsomme)
        intsomme = 0
        For ix = 0 To UBound((TabTapis4), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(ix))
        Next ix
        Label4.Text = strTapx & Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intsomme)
        intsomme = 0
        For ix = 0 To UBound((TabTapis5), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(ix))
        Next ix
        Label5.Text = strTapx & Mid(Label5.Text, InStr(Label5.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intsomme)
        intsomme = 0
        For ix = 0 To UBound((TabTapis6), 1)
            intsomme = intsomme + strRetourneTpsDeTableauChEnIntMinutes(TabTapis6(ix))
        Next ix
        Label6.Text = strTapx & Mid(Label6.Text, InStr(Label6.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intsomme)
        ' Clearing the selections here means that stale selections after a split or a drop cannot
        ' feed the next double-click.
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1
        ListeTapis6.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Copies the six arrays into TabEnr1de6 to TabEnr6de6, fills a report with the title, list
    ''' numbers, totals and up to five entries per list, and shows it modally.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Met_vide_dansTB(TabEnr1de6)
        Met_vide_dansTB(TabEnr2de6)
        Met_vide_dansTB(TabEnr3de6)
        Met_vide_dansTB(TabEnr4de6)
        Met_vide_dansTB(TabEnr5de6)
        Met_vide_dansTB(TabEnr6de6)
        ' The copies start at index 0 and cover each TabTapis array in full, after the destination
        ' arrays have gone through Met_vide_dansTB.
        Array.Copy(TabTapis1, TabEnr1de6, TabTapis1.Length)
        Array.Copy(TabTapis2, TabEnr2de6, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de6, TabTapis3.Length)
        Array.Copy(TabTapis4, TabEnr4de6, TabTapis4.Length)
        Array.Copy(TabTapis5, TabEnr5de6, TabTapis5.Length)
        Array.Copy(TabTapis6, TabEnr6de6, TabTapis6.Length)
        Dim chSomme1, chSomme2, chSomme3, chSomme4, chSomme5, chSomme6 As String
        Dim ix As Integer
        MàJ_nbx_Tapis(Me, 6)
        ' A new report document and viewer form are made for each preview.
        Dim phase As CrystalDecisions.CrystalReports.Engine.ReportDocument = New Rept6
        Dim frmrept3 As New Form2
        Dim objText As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim TabPositTapis1(), TabPositTapis2(), TabPositTapis3() As Integer
        Dim TabPositTapis4(), TabPositTapis5(), TabPositTapis6() As Integer
        Dim ixItem1, ixItem2 As Integer

        objText = phase.ReportDefinition.ReportObjects.Item("TextTitre")
        objText.Text = TitreDeLaCompétition
        ' The list digit from each label, read two places before "=", as in RecalcTapisXint.
        chSomme1 = Mid((Label1.Text), InStr((Label1.Text), "=") - 2, 1)
        chSomme2 = Mid((Label2.Text), InStr((Label2.Text), "=") - 2, 1)
        chSomme3 = Mid((Label3.Text), InStr((Label3.Text), "=") - 2, 1)
        chSomme4 = Mid((Label4.Text), InStr((Label4.Text), "=") - 2, 1)
        chSomme5 = Mid((Label5.Text), InStr((Label5.Text), "=") - 2, 1)
        chSomme6 = Mid((Label6.Text), InStr((Label6.Text), "=") - 2, 1)
        ' Each call pairs a text with a fixed numbered slot of this report.
        MetChDansItem(chSomme1, 2, phase)
        MetChDansItem(chSomme2, 3, phase)
        MetChDansItem(chSomme3, 23, phase)
        MetChDansItem(chSomme4, 42, phase)
        MetChDansItem(chSomme5, 55, phase)
        MetChDansItem(chSomme6, 68, phase)

        ' Narrowing to Short raises OverflowException for a total above 32767.
        MetChDansItem((strTpsShortMinToHm(CType(intSommeDeCeTap(TabTapis1), Short))), 38, phase)
        MetChDansItem((strTpsShortMinToHm(CType(intSommeDeCeTap(TabTapis2), Short))), 39, phase)
        MetChDansItem((strTpsShortMinToHm(CType(intSommeDeCeTap(TabTapis3), Short))), 40, phase)
        MetChDansItem((strTpsShortMinToHm(CType(intSommeDeCeTap(TabTapis4), Short))), 53, phase)
        MetChDansItem((strTpsShortMinToHm(CType(intSommeDeCeTap(TabTapis5), Short))), 66, phase)
        MetChDansItem((strTpsShortMinToHm(CType(intSommeDeCeTap(TabTapis6), Short))), 78, phase)

        ' Ten slots per list, used in pairs: the even index takes an entry's head and the next odd
        ' index takes its parenthesized tail.
        Dim TabPositions(9) As Integer
        TabPositions(0) = 4
        TabPositions(1) = 5
        TabPositions(2) = 6
        TabPositions(3) = 7
        TabPositions(4) = 8
        TabPositions(5) = 9
        TabPositions(6) = 10
        TabPositions(7) = 19
        TabPositions(8) = 37
        TabPositions(9) = 36
        TabPositTapis1 = TabPositions
        ' ReDim makes a new array, so each TabPositTapisN keeps its own table. Refilling the same
        ' array would leave all six variables referring to one table holding the last values.
        ReDim TabPositions(9)
        TabPositions(0) = 17
        TabPositions(1) = 16
        TabPositions(2) = 15
        TabPositions(3) = 14
        TabPositions(4) = 13
        TabPositions(5) = 12
        TabPositions(6) = 11
        TabPositions(7) = 20
        TabPositions(8) = 35
        TabPositions(9) = 32
        TabPositTapis2 = TabPositions
        ReDim TabPositions(9)
        TabPositions(0) = 30
        TabPositions(1) = 29
        TabPositions(2) = 28
        TabPositions(3) = 27
        TabPositions(4) = 26
        TabPositions(5) = 25
        TabPositions(6) = 24
        TabPositions(7) = 31
        TabPositions(8) = 33
        TabPositions(9) = 34
        TabPositTapis3 = TabPositions
        ReDim TabPositions(9)
        TabPositions(0) = 49
        TabPositions(1) = 48
        TabPositions(2) = 47
        TabPositions(3) = 46
        TabPositions(4) = 45
        TabPositions(5) = 44
        TabPositions(6) = 43
        TabPositions(7) = 50
        TabPositions(8) = 52
        TabPositions(9) = 51
        TabPositTapis4 = TabPositions
        ReDim TabPositions(9)
        TabPositions(0) = 62
        TabPositions(1) = 61
        TabPositions(2) = 60
        TabPositions(3) = 59
        TabPositions(4) = 58
        TabPositions(5) = 57
        TabPositions(6) = 56
        TabPositions(7) = 63
        TabPositions(8) = 65
        TabPositions(9) = 64
        TabPositTapis5 = TabPositions
        ReDim TabPositions(9)
        TabPositions(0) = 75
        TabPositions(1) = 74
        TabPositions(2) = 73
        TabPositions(3) = 72
        TabPositions(4) = 71
        TabPositions(5) = 70
        TabPositions(6) = 69
        TabPositions(7) = 76
        TabPositions(8) = 77
        TabPositions(9) = 79
        TabPositTapis6 = TabPositions

        ' Five entries per list at most: entry ix uses slots ix*2 and ix*2+1, and entries beyond
        ' the fifth do not reach the report.
        For ix = 0 To 4
            ixItem1 = ix * 2
            ixItem2 = ix * 2 + 1

            ' This is true exactly when entry ix exists, that is, ix <= UBound. For example, with
            ' three entries (UBound 2), ix 0 to 2 are filled and ix 3 and 4 are blanked.
            If UBound((TabTapis1), 1) > ix - 1 Then
                MetChDansItem(strTêteSeule(TabTapis1(ix)), TabPositTapis1(ixItem1), phase)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(ix)), TabPositTapis1(ixItem2), phase)
            Else
                ' Blank texts are written so that unused slots in the report show nothing.
                MetChDansItem("", TabPositTapis1(ixItem1), phase)
                MetChDansItem("", TabPositTapis1(ixItem2), phase)
            End If
            If UBound((TabTapis2), 1) > ix - 1 Then
                MetChDansItem(strTêteSeule(TabTapis2(ix)), TabPositTapis2(ixItem1), phase)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(ix)), TabPositTapis2(ixItem2), phase)
            Else
                MetChDansItem("", TabPositTapis2(ixItem1), phase)
                MetChDansItem("", TabPositTapis2(ixItem2), phase)
            End If
            If UBound((TabTapis3), 1) > ix - 1 Then
                MetChDansItem(strTêteSeule(TabTapis3(ix)), TabPositTapis3(ixItem1), phase)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(ix)), TabPositTapis3(ixItem2), phase)
            Else
                MetChDansItem("", TabPositTapis3(ixItem1), phase)
                MetChDansItem("", TabPositTapis3(ixItem2), phase)
            End If
            If UBound((TabTapis4), 1) > ix - 1 Then
                MetChDansItem(strTêteSeule(TabTapis4(ix)), TabPositTapis4(ixItem1), phase)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis4(ix)), TabPositTapis4(ixItem2), phase)
            Else
                MetChDansItem("", TabPositTapis4(ixItem1), phase)
                MetChDansItem("", TabPositTapis4(ixItem2), phase)
            End If
            If UBound((TabTapis5), 1) > ix - 1 Then
                MetChDansItem(strTêteSeule(TabTapis5(ix)), TabPositTapis5(ixItem1), phase)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis5(ix)), TabPositTapis5(ixItem2), phase)
            Else
                MetChDansItem("", TabPositTapis5(ixItem1), phase)
                MetChDansItem("", TabPositTapis5(ixItem2), phase)
            End If
            If UBound((TabTapis6), 1) > ix - 1 Then
                MetChDansItem(strTêteSeule(TabTapis6(ix)), TabPositTapis6(ixItem1), phase)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis6(ix)), TabPositTapis6(ixItem2), phase)
            Else
                MetChDansItem("", TabPositTapis6(ixItem1), phase)
                MetChDansItem("", TabPositTapis6(ixItem2), phase)
            End If

        Next ix

        ' ShowDialog blocks until the viewer closes, and only then is the viewer disposed.
        frmrept3.CrystalReportViewer1.ReportSource = phase
        frmrept3.ShowDialog()
        frmrept3.Dispose()
    End Sub

    ''' <summary>
    ''' Hides this form while the help form is shown modally, then shows it again and disposes the
    ''' help form.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim F As New FormAide
        Me.Hide()
        F.ShowDialog()
        Me.Show()
        F.Dispose()
    End Sub

    ''' <summary>
    ''' Forwards to the shared mouse-down handling with the list and its number.
    ''' </summary>
    Private Sub ListeTapis1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis1, e, 1)
    End Sub

    Private Sub ListeTapis2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis2, e, 2)
    End Sub

    Private Sub ListeTapis3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis3, e, 3)
    End Sub

    Private Sub ListeTapis4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis4, e, 4)
    End Sub

    Private Sub ListeTapis5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis5, e, 5)
    End Sub

    Private Sub ListeTapis6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis6, e, 6)
    End Sub

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ' This call hands over the drag index, the drag area, the transfer flag, the source
        ' control and Tab1 and Tab2. MouseMove later depends on indexOfItemUnderMouseToDrag and
        ' dragBoxFromMouseDown, which this form otherwise only resets on MouseUp. RecalcTapisXint
        ' is passed as a delegate, so the callee has the same array-and-label resync that this
        ' form uses after its own list changes.
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
