''' <summary>
''' Lets the user rearrange entries spread over five list boxes, each entry a line with a time after
''' a colon, and preview the result as a Crystal report. Load fills the lists from TabTapis1 to
''' TabTapis5 and writes each heading as prefix, digit and summed time. Every later change (a
''' double-click split, or a drag and drop within or between lists) ends in RecalcTapisXint, which
''' copies the lists back into those arrays and recomputes the headings. A drag starts in the source
''' list's MouseMove, using the index and box fields that MouseDown passes to ClicSurUnTapis; the
''' target's DragOver records the row and list number, the target's DragDrop inserts the copy, and
''' the source removes its original only after DoDragDrop returns. Clicking two headings in turn
''' swaps them, Reset reloads the TabSave arrays, and the preview button copies the arrays into the
''' TabEnr arrays before filling numbered report items.
''' </summary>
Public Class FormRepart5
    ''' <summary>
    ''' Heading prefix chosen by language in Load ("Tapis " or "Mat "). RecalcTapisXint and Reset
    ''' put it in front of every heading, so it must be set before either of them runs.
    ''' </summary>
    Dim strTapx As String
    ''' <summary>
    ''' Row of the dragged item in its source list. MouseMove reads it to pick the text handed to
    ''' DoDragDrop, and again after the drop to find which row to remove.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Row under the pointer in the list last dragged over, written by every DragOver. It is
    ''' ListBox.NoMatches (-1) when the pointer is below the last row, and DragDrop then appends
    ''' instead of inserting.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' Rectangle.Empty means no drag is pending. The five MouseUp handlers reset it, and a
    ''' MouseMove starts a drag only when the box is not empty and the pointer has left it.
    ''' </summary>
    Dim dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Location of the screen working area, read just before each drag. QueryContinueDrag subtracts
    ''' it from the screen mouse position so the result can be compared with the form's
    ''' DesktopBounds, which are measured from the working area.
    ''' </summary>
    Dim screenOffset As Point
    ''' <summary>
    ''' Both cursors are loaded from .cur files at the start of each drag and disposed once
    ''' DoDragDrop has returned.
    ''' </summary>
    Dim MyNoDropCursor As Cursor
    Dim MyNormalCursor As Cursor
    ''' <summary>
    ''' Tab1 and Tab2 are passed to ClicSurUnTapis on every MouseDown, together with
    ''' TransfertDroitEnCours and CtrlSourceDeClicDroitOrigine.
    ''' </summary>
    Dim Tab1() As String
    Dim Tab2() As String
    Dim TabTemp() As String
    Dim TabTempBis() As String
    Dim TransfertDroitEnCours As Boolean = False
    Dim CtrlSourceDeClicDroitOrigine As ListBox
    Dim TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' Heading picked by the first click of a swap. Load sets it to Label1, so it is already set
    ''' when the first heading is clicked.
    ''' </summary>
    Dim ControlLabelTemp As Label
    ''' <summary>
    ''' Label1's back colour as it is at load. A heading with this colour counts as unselected, and
    ''' one coloured Aqua counts as picked for a swap.
    ''' </summary>
    Dim CoulStrltextTapis As Color

    ''' <summary>
    ''' The MouseDown handlers are attached with AddHandler after InitializeComponent because the
    ''' list boxes exist only once that call has run. Every other event is wired through a Handles
    ''' clause.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
        AddHandler ListeTapis2.MouseDown, AddressOf ListeTapis2_MouseDown
        AddHandler ListeTapis3.MouseDown, AddressOf ListeTapis3_MouseDown
        AddHandler ListeTapis5.MouseDown, AddressOf ListeTapis5_MouseDown
        AddHandler ListeTapis4.MouseDown, AddressOf ListeTapis4_MouseDown

    End Sub

    ''' <summary>
    ''' Splits the selected entry into two entries that share its time. The row keeps its place with
    ''' "(1) " in front and the first half; a second row carrying "(2) " and the rest of the time
    ''' goes to the end of the list, not next to the original.
    ''' </summary>
    Private Sub ListeTapis1_DoubleClick(sender As Object, e As System.EventArgs) Handles ListeTapis1.DoubleClick

        Dim intDemiTps As Integer
        Dim strNouvelle As String

        ' An item must be selected. With none selected, SelectedIndex is -1 and nothing is
        ' split.
        If ListeTapis1.SelectedIndex < 0 Then Return
        ' strLigne keeps the unsplit text, so the second row can still be built from it after the
        ' selected row has been overwritten.
        Dim strLigne As String = ListeTapis1.Items(ListeTapis1.SelectedIndex)

        ' Reads the time from the text after the first colon, skipping the one character that
        ' follows it. Assigning the half to an Integer rounds half to even, so the second half
        ' takes what remains of the whole: 45 gives 22 and 23, and 15 gives 8 and 7.
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) / 2

        ' Both halves are built from the original line; the second carries the remaining time.
        strNouvelle = ChangeTempsDansStrCH1avecIntTps(strLigne, intDemiTps)

        ' The row is overwritten in place, so SelectedIndex still points at it when the second
        ' half is computed on the next line.
        ListeTapis1.Items(ListeTapis1.SelectedIndex) = "(1) " & strNouvelle

        ' Add appends, so the second half always lands after the last row. Its time is the whole
        ' minus intDemiTps, so the two halves always add up to the original time.
        ListeTapis1.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strLigne, strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) - intDemiTps))

        ' Copies the list into TabTapis1, rewrites the heading total and clears the selection in
        ' all five lists.
        RecalcTapisXint()

    End Sub

    ''' <summary>
    ''' The same split as for the first list, applied to ListeTapis2. A double-click with no row
    ''' selected leaves the list unchanged.
    ''' </summary>
    Private Sub ListeTapis2_DoubleClick(sender As Object, e As System.EventArgs) Handles ListeTapis2.DoubleClick

        Dim intDemiTps As Integer
        Dim strNouvelle As String

        If ListeTapis2.SelectedIndex < 0 Then Return
        Dim strLigne As String = ListeTapis2.Items(ListeTapis2.SelectedIndex)

        ' If the line has no colon, InStr returns 0 and Mid starts at character 2, so the time is
        ' read from nearly the whole line.
        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) / 2

        strNouvelle = ChangeTempsDansStrCH1avecIntTps(strLigne, intDemiTps)

        ListeTapis2.Items(ListeTapis2.SelectedIndex) = "(1) " & strNouvelle

        ' The "(2) " row is appended at the end of ListeTapis2, and its time is the remainder
        ' after intDemiTps.
        ListeTapis2.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strLigne, strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) - intDemiTps))

        RecalcTapisXint()

    End Sub
    ''' <summary>
    ''' The split for ListeTapis3: the first half replaces the selected row and the second half is
    ''' appended.
    ''' </summary>
    Private Sub ListeTapis3_DoubleClick(sender As Object, e As System.EventArgs) Handles ListeTapis3.DoubleClick

        Dim intDemiTps As Integer
        Dim strNouvelle As String

        If ListeTapis3.SelectedIndex < 0 Then Return
        Dim strLigne As String = ListeTapis3.Items(ListeTapis3.SelectedIndex)

        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) / 2

        strNouvelle = ChangeTempsDansStrCH1avecIntTps(strLigne, intDemiTps)

        ' Prefixing "(1) " keeps the two halves apart from each other in the list text.
        ListeTapis3.Items(ListeTapis3.SelectedIndex) = "(1) " & strNouvelle

        ListeTapis3.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strLigne, strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) - intDemiTps))

        ' RecalcTapisXint rebuilds TabTapis3 from the list, so the array now holds one more entry
        ' than before.
        RecalcTapisXint()

    End Sub
    ''' <summary>
    ''' The split for ListeTapis4. The halves always add up to the original time, with any odd
    ''' minute going to whichever half the rounding gives.
    ''' </summary>
    Private Sub ListeTapis4_DoubleClick(sender As Object, e As System.EventArgs) Handles ListeTapis4.DoubleClick

        Dim intDemiTps As Integer
        Dim strNouvelle As String

        If ListeTapis4.SelectedIndex < 0 Then Return
        Dim strLigne As String = ListeTapis4.Items(ListeTapis4.SelectedIndex)

        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) / 2

        strNouvelle = ChangeTempsDansStrCH1avecIntTps(strLigne, intDemiTps)

        ListeTapis4.Items(ListeTapis4.SelectedIndex) = "(1) " & strNouvelle

        ListeTapis4.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strLigne, strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) - intDemiTps))

        RecalcTapisXint()

    End Sub
    ''' <summary>
    ''' The split for ListeTapis5, following the same steps as the other four lists.
    ''' </summary>
    Private Sub ListeTapis5_DoubleClick(sender As Object, e As System.EventArgs) Handles ListeTapis5.DoubleClick

        Dim intDemiTps As Integer
        Dim strNouvelle As String

        If ListeTapis5.SelectedIndex < 0 Then Return
        Dim strLigne As String = ListeTapis5.Items(ListeTapis5.SelectedIndex)

        intDemiTps = strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) / 2

        strNouvelle = ChangeTempsDansStrCH1avecIntTps(strLigne, intDemiTps)

        ListeTapis5.Items(ListeTapis5.SelectedIndex) = "(1) " & strNouvelle

        ListeTapis5.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strLigne, strRetourneTpsDeChEnIntMinutes(Mid(strLigne, InStr(strLigne, ":") + 2, Len(strLigne))) - intDemiTps))

        ' After the call no list has a selection, so the next double-click needs a fresh
        ' selection.
        RecalcTapisXint()

    End Sub
    ''' <summary>
    ''' dragBoxFromMouseDown is one field shared by all five lists, so releasing the button over any
    ''' list cancels a drag pending on any other.
    ''' </summary>
    Private Sub ListeTapis1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        ' If the MouseUp event occurs, the user is not dragging.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Starts a drag of the row at indexOfItemUnderMouseToDrag. DoDragDrop blocks until the drop
    ''' ends, and the target's DragOver and DragDrop run inside that call, so by the time it returns
    ''' the copy is already in place and the original can be removed.
    ''' </summary>
    Private Sub ListeTapis1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove

        ' Proceed only if the left button is clicked.
        ' Proceed only if the coordinates are both not within the box.
        If ((e.Button And MouseButtons.Left) <> MouseButtons.Left) Then
            Return
        End If

        If (dragBoxFromMouseDown <> Rectangle.Empty) Then
            If Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                ' If either cursor file is missing, the empty Catch drops the exception and the
                ' Finally block still performs the whole drag.
                Try
                    MyNormalCursor = New System.Windows.Forms.Cursor("3dwarro.cur")
                    MyNoDropCursor = New System.Windows.Forms.Cursor("3dwno.cur")
                Catch
                Finally

                    ' Obtain the offset between the screen and working area.
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' Begin dragging
                    Dim dropEffect As DragDropEffects
                    ' Four effects are offered, but every DragOver grants only Move or None, so
                    ' dropEffect comes back as Move, or as None when the drop is refused or
                    ' cancelled.
                    dropEffect = ListeTapis1.DoDragDrop(ListeTapis1.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then
                        ' intNOtapisEnCoursPendantDrag holds the number of the list whose DragOver
                        ' ran last. A value of 1 means the item was dropped back into ListeTapis1,
                        ' where the insertion may have shifted the original row.
                        If intNOtapisEnCoursPendantDrag = 1 Then

                            Select Case True
                                ' Worked cases: drag row 2 and drop on row 5, and the copy goes in
                                ' at 5 while the original stays at 2 and is removed there. Drop
                                ' below every row (-1), and the copy is appended with the original
                                ' again at 2. Drop on row 2 itself, and the copy goes in at 2, so
                                ' removing index 2 takes the copy and the order is unchanged.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' Drag row 3 and drop on row 1: the insert at 1 pushes the
                                ' original down to row 4, so index drag + 1 is the one removed.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select

                        Else
                            ' A drop into another list leaves this list's rows where they were, so
                            ' the original is still at its recorded index.
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If

                        ' Resyncs the arrays and headings after the removal. This also clears
                        ' every selection, which the next lines then set again.
                        RecalcTapisXint()

                        ' Selects the row just above the one removed, or row 0 when the first row
                        ' was dragged and rows remain. An empty list is left with no selection.
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis1.Items.Count > 0 Then
                                ListeTapis1.SelectedIndex = 0
                            End If
                        End If

                    End If

                    ' Frees the cursors loaded for this drag, whatever the drop result was.
                    If Not MyNormalCursor Is Nothing Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not MyNoDropCursor Is Nothing Then
                        MyNoDropCursor.Dispose()
                    End If

                    ' A move has already resynced headings and arrays above; any other drag result,
                    ' cancelled or not, resyncs them here, so they always match the lists.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()

                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Accepts only string data and grants Move whenever the source allows it, so a drop onto any
    ''' of the five lists moves the entry rather than copying it.
    ''' </summary>
    Private Sub ListeTapis1_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver

        If (Not ((e.Data.GetDataPresent(GetType(System.String))))) Then
            e.Effect = DragDropEffects.None
            Return
        End If

        ' The mouse locations are relative to the screen, so they must be 
        ' converted to client coordinates.

        If ((e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' This runs on every DragOver event, so the last list and row under the pointer decide
        ' where the drop goes. IndexFromPoint gives NoMatches below the last row.
        Me.indexOfItemUnderMouseToDrop = Me.ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt

    End Sub

    ''' <summary>
    ''' Puts the dragged text into ListeTapis1. Removing the original is left to the source list's
    ''' MouseMove, after its DoDragDrop returns.
    ''' </summary>
    Private Sub ListeTapis1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop

        Dim draggedItem As Object

        ' Ensure that the list item is indeed present in the DataFormat.
        If (e.Data.GetDataPresent(GetType(System.String))) Then

            draggedItem = e.Data.GetData(GetType(System.String))

            ' DragOver only ever grants Move, so in practice the Copy test does not change the
            ' outcome.
            If ((e.Effect = DragDropEffects.Copy) Or (e.Effect = DragDropEffects.Move)) Then

                ' Insert the item in the specified location.
                ' We are not allowing dropping on the item.
                ' If the item is dropped on the item, it is inserted before the item,

                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ' Insert places the text before the row under the pointer and shifts the later
                    ' rows down by one. The source's removal step allows for this when the source
                    ' and target are the same list.
                    ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, draggedItem)
                    RecalcTapisXint()
                Else
                    ' Dropping below the last row appends the text, and the source then removes
                    ' its row at the original index.
                    ListeTapis1.Items.Add(draggedItem)
                    RecalcTapisXint()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' The drag loop calls this repeatedly on the source list while the drag lasts. Cancelling
    ''' makes DoDragDrop return None, so nothing is removed and MouseMove resyncs through
    ''' RecalcTapisXint.
    ''' </summary>
    Private Sub ListeTapis1_QueryContinueDrag(sender As Object, e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag

        ' Cast the sender to a ListBox before attempting to drag.
        ' Cancel the drag if the mouse leaves the form.

        Dim listbox1 As ListBox = CType(sender, ListBox)

        If (Not (listbox1 Is Nothing)) Then
            Dim frmForm As Form = listbox1.FindForm
            ' Example: with the working area at (0, 40), a pointer at screen (100, 300) is tested
            ' as (100, 260) against the form's desktop bounds. Because the tests are strict, a
            ' point exactly on an edge still counts as inside.
            If ((((((Control.MousePosition.X - Me.screenOffset.X) _
                        < frmForm.DesktopBounds.Left) _
                        Or ((Control.MousePosition.X - Me.screenOffset.X) _
                                > frmForm.DesktopBounds.Right)) _
                            Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                                    < frmForm.DesktopBounds.Top)) _
                        Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                            > frmForm.DesktopBounds.Bottom))) Then

                e.Action = DragAction.Cancel

            End If
        End If

    End Sub

    ''' <summary>
    ''' Any release of the button over ListeTapis2 clears the shared box, so no drag is pending
    ''' afterwards.
    ''' </summary>
    Private Sub ListeTapis2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        ' If the MouseUp event occurs, the user is not dragging.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' The drag source handler for ListeTapis2. The steps match the first list, with list number 2
    ''' used to detect a drop back into the same list.
    ''' </summary>
    Private Sub ListeTapis2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove

        ' Proceed only if the left button is clicked.
        ' Proceed only if the coordinates are both not within the box.
        If ((e.Button And MouseButtons.Left) <> MouseButtons.Left) Then
            Return
        End If

        If (dragBoxFromMouseDown <> Rectangle.Empty) Then
            If Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                Try
                    MyNormalCursor = New System.Windows.Forms.Cursor("3dwarro.cur")
                    MyNoDropCursor = New System.Windows.Forms.Cursor("3dwno.cur")
                Catch
                Finally

                    ' Obtain the offset between the screen and working area.
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' Begin dragging
                    Dim dropEffect As DragDropEffects
                    ' The call blocks while the drag lasts; the target list inserts the copy
                    ' before it returns.
                    dropEffect = ListeTapis2.DoDragDrop(ListeTapis2.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then
                        ' True only when ListeTapis2's DragOver ran last, meaning the copy now
                        ' sits in this same list.
                        If intNOtapisEnCoursPendantDrag = 2 Then

                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ' The earlier insertion pushed the original down by one row,
                                    ' which is why drag + 1 is removed here.
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select

                        Else
                            ' With a drop into another list, the original row in ListeTapis2 has
                            ' not moved.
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

                    If Not MyNormalCursor Is Nothing Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not MyNoDropCursor Is Nothing Then
                        MyNoDropCursor.Dispose()
                    End If

                    ' A refused or cancelled drag changes no list, but this call still clears the
                    ' selections and rewrites the headings.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()

                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Marks ListeTapis2 as the drop target and records the row under the pointer for its DragDrop.
    ''' </summary>
    Private Sub ListeTapis2_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver

        If (Not ((e.Data.GetDataPresent(GetType(System.String))))) Then
            e.Effect = DragDropEffects.None
            Return
        End If

        ' The mouse locations are relative to the screen, so they must be 
        ' converted to client coordinates.

        If ((e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        Me.indexOfItemUnderMouseToDrop = Me.ListeTapis2.IndexFromPoint(ListeTapis2.PointToClient(New Point(e.X, e.Y)))
        ' Read by the source's MouseMove once DoDragDrop returns.
        intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt

    End Sub

    ''' <summary>
    ''' Inserts the dropped text into ListeTapis2 before the recorded row, or at the end when no row
    ''' was under the pointer.
    ''' </summary>
    Private Sub ListeTapis2_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop

        Dim draggedItem As Object

        ' Ensure that the list item is indeed present in the DataFormat.
        If (e.Data.GetDataPresent(GetType(System.String))) Then

            draggedItem = e.Data.GetData(GetType(System.String))

            If ((e.Effect = DragDropEffects.Copy) Or (e.Effect = DragDropEffects.Move)) Then

                ' Insert the item in the specified location.
                ' We are not allowing dropping on the item.
                ' If the item is dropped on the item, it is inserted before the item,

                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ' indexOfItemUnderMouseToDrop comes from the last DragOver, which for a drop
                    ' on this list is ListeTapis2's own handler.
                    ListeTapis2.Items.Insert(indexOfItemUnderMouseToDrop, draggedItem)
                    RecalcTapisXint()
                Else
                    ListeTapis2.Items.Add(draggedItem)
                    RecalcTapisXint()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels a drag from ListeTapis2 once the pointer leaves the form, using the offset stored at
    ''' the start of the drag.
    ''' </summary>
    Private Sub ListeTapis2_QueryContinueDrag(sender As Object, e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag

        ' Cast the sender to a ListBox before attempting to drag.
        ' Cancel the drag if the mouse leaves the form.

        Dim listbox1 As ListBox = CType(sender, ListBox)

        If (Not (listbox1 Is Nothing)) Then
            Dim frmForm As Form = listbox1.FindForm
            ' Each edge is tested on its own, and leaving across any one of the four sides cancels
            ' the drag.
            If ((((((Control.MousePosition.X - Me.screenOffset.X) < frmForm.DesktopBounds.Left) _
                 Or ((Control.MousePosition.X - Me.screenOffset.X) _
                             > frmForm.DesktopBounds.Right)) _
                         Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                                 < frmForm.DesktopBounds.Top)) _
                             Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                                     > frmForm.DesktopBounds.Bottom))) Then

                e.Action = DragAction.Cancel

            End If
        End If

    End Sub
    Private Sub ListeTapis3_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        ' If the MouseUp event occurs, the user is not dragging.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' The drag source handler for ListeTapis3. Its removal logic tests list number 3.
    ''' </summary>
    Private Sub ListeTapis3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove

        ' Proceed only if the left button is clicked.
        ' Proceed only if the coordinates are both not within the box.
        If ((e.Button And MouseButtons.Left) <> MouseButtons.Left) Then
            Return
        End If

        If (dragBoxFromMouseDown <> Rectangle.Empty) Then
            If Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                Try
                    MyNormalCursor = New System.Windows.Forms.Cursor("3dwarro.cur")
                    MyNoDropCursor = New System.Windows.Forms.Cursor("3dwno.cur")
                Catch
                Finally

                    ' Obtain the offset between the screen and working area.
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' Begin dragging
                    Dim dropEffect As DragDropEffects
                    ' The dragged text is the row recorded at MouseDown, read before the list
                    ' changes.
                    dropEffect = ListeTapis3.DoDragDrop(ListeTapis3.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then
                        ' Set to 3 by ListeTapis3's DragOver when the drop landed back in this
                        ' list.
                        If intNOtapisEnCoursPendantDrag = 3 Then

                            Select Case True
                                ' The copy went in after the original, or was appended, so the
                                ' original row is still at its index.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ' The copy went in above the original, which moved down one
                                    ' row.
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select

                        Else
                            ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If

                        RecalcTapisXint()

                        If indexOfItemUnderMouseToDrag > 0 Then
                            ' Leaves the row just above the moved entry selected, so the user can
                            ' see where it was taken from.
                            ListeTapis3.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis3.Items.Count > 0 Then
                                ListeTapis3.SelectedIndex = 0
                            End If
                        End If

                    End If

                    If Not MyNormalCursor Is Nothing Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not MyNoDropCursor Is Nothing Then
                        MyNoDropCursor.Dispose()
                    End If

                    ' Every outcome other than Move still resyncs here, so the arrays and headings
                    ' always match the lists.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()

                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Refuses anything that is not a string, and marks ListeTapis3 as the list under the pointer.
    ''' </summary>
    Private Sub ListeTapis3_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragOver

        If (Not ((e.Data.GetDataPresent(GetType(System.String))))) Then
            e.Effect = DragDropEffects.None
            Return
        End If

        ' The mouse locations are relative to the screen, so they must be 
        ' converted to client coordinates.

        If ((e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' IndexFromPoint needs client coordinates, so the screen position from the event is
        ' converted first.
        Me.indexOfItemUnderMouseToDrop = Me.ListeTapis3.IndexFromPoint(ListeTapis3.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 3 ' tapis sous la souris, qui recevra le dépôt

    End Sub

    ''' <summary>
    ''' Inserts into ListeTapis3 and recomputes the arrays and headings straight away, before the
    ''' source removes its original.
    ''' </summary>
    Private Sub ListeTapis3_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop

        Dim draggedItem3 As Object

        ' Ensure that the list item is indeed present in the DataFormat.
        If (e.Data.GetDataPresent(GetType(System.String))) Then

            draggedItem3 = e.Data.GetData(GetType(System.String))

            If ((e.Effect = DragDropEffects.Copy) Or (e.Effect = DragDropEffects.Move)) Then

                ' Insert the item in the specified location.
                ' We are not allowing dropping on the item.
                ' If the item is dropped on the item, it is inserted before the item,

                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis3.Items.Insert(indexOfItemUnderMouseToDrop, draggedItem3)
                    RecalcTapisXint()
                Else
                    ListeTapis3.Items.Add(draggedItem3)
                    RecalcTapisXint()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels a drag from ListeTapis3 when the pointer is outside the form's desktop bounds.
    ''' </summary>
    Private Sub ListeTapis3_QueryContinueDrag(sender As Object, e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag

        ' Cast the sender to a ListBox before attempting to drag.
        ' Cancel the drag if the mouse leaves the form.

        Dim listbox3 As ListBox = CType(sender, ListBox)

        If (Not (listbox3 Is Nothing)) Then
            Dim frmForm As Form = listbox3.FindForm
            If ((((((Control.MousePosition.X - Me.screenOffset.X) _
                        < frmForm.DesktopBounds.Left) _
                        Or ((Control.MousePosition.X - Me.screenOffset.X) _
                                > frmForm.DesktopBounds.Right)) _
                            Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                                    < frmForm.DesktopBounds.Top)) _
                        Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                            > frmForm.DesktopBounds.Bottom))) Then

                e.Action = DragAction.Cancel

            End If
        End If

    End Sub

    Private Sub ListeTapis4_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseUp
        ' If the MouseUp event occurs, the user is not dragging.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' The drag source handler for ListeTapis4. Its removal logic tests list number 4.
    ''' </summary>
    Private Sub ListeTapis4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseMove

        ' Proceed only if the left button is clicked.
        ' Proceed only if the coordinates are both not within the box.
        If ((e.Button And MouseButtons.Left) <> MouseButtons.Left) Then
            Return
        End If

        If (dragBoxFromMouseDown <> Rectangle.Empty) Then
            If Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                Try
                    MyNormalCursor = New System.Windows.Forms.Cursor("3dwarro.cur")
                    MyNoDropCursor = New System.Windows.Forms.Cursor("3dwno.cur")
                Catch
                Finally

                    ' Obtain the offset between the screen and working area.
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' Begin dragging
                    Dim dropEffect As DragDropEffects
                    dropEffect = ListeTapis4.DoDragDrop(ListeTapis4.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then
                        ' Only a drop back into ListeTapis4 can have shifted the original, so only
                        ' that case needs the index comparison.
                        If intNOtapisEnCoursPendantDrag = 4 Then

                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select

                        Else
                            ' The entry went to another list, and its original row here is removed
                            ' at its recorded index.
                            ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If

                        ' Called after the removal, so TabTapis4 and the heading reflect the list
                        ' without the moved entry.
                        RecalcTapisXint()

                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis4.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis4.Items.Count > 0 Then
                                ListeTapis4.SelectedIndex = 0
                            End If
                        End If

                    End If

                    If Not MyNormalCursor Is Nothing Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not MyNoDropCursor Is Nothing Then
                        MyNoDropCursor.Dispose()
                    End If

                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()

                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Marks ListeTapis4 as the drop target. Move is granted only when the source allows it.
    ''' </summary>
    Private Sub ListeTapis4_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragOver

        If (Not ((e.Data.GetDataPresent(GetType(System.String))))) Then
            e.Effect = DragDropEffects.None
            Return
        End If

        ' The mouse locations are relative to the screen, so they must be 
        ' converted to client coordinates.

        If ((e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' The row found here tells DragDrop where to insert in ListeTapis4.
        Me.indexOfItemUnderMouseToDrop = Me.ListeTapis4.IndexFromPoint(ListeTapis4.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 4 ' tapis sous la souris, qui recevra le dépôt

    End Sub

    ''' <summary>
    ''' Inserts into ListeTapis4. Dropped data that is not a string leaves the list unchanged.
    ''' </summary>
    Private Sub ListeTapis4_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragDrop

        Dim draggedItem4 As Object

        ' Ensure that the list item is indeed present in the DataFormat.
        If (e.Data.GetDataPresent(GetType(System.String))) Then

            draggedItem4 = e.Data.GetData(GetType(System.String))

            If ((e.Effect = DragDropEffects.Copy) Or (e.Effect = DragDropEffects.Move)) Then

                ' Insert the item in the specified location.
                ' We are not allowing dropping on the item.
                ' If the item is dropped on the item, it is inserted before the item,

                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis4.Items.Insert(indexOfItemUnderMouseToDrop, draggedItem4)
                    RecalcTapisXint()
                Else
                    ListeTapis4.Items.Add(draggedItem4)
                    RecalcTapisXint()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels a drag from ListeTapis4 that leaves the form, so the entry stays where it was.
    ''' </summary>
    Private Sub ListeTapis4_QueryContinueDrag(sender As Object, e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis4.QueryContinueDrag

        ' Cast the sender to a ListBox before attempting to drag.
        ' Cancel the drag if the mouse leaves the form.

        Dim listbox4 As ListBox = CType(sender, ListBox)

        If (Not (listbox4 Is Nothing)) Then
            Dim frmForm As Form = listbox4.FindForm
            If ((((((Control.MousePosition.X - Me.screenOffset.X) _
                        < frmForm.DesktopBounds.Left) _
                        Or ((Control.MousePosition.X - Me.screenOffset.X) _
                                > frmForm.DesktopBounds.Right)) _
                            Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                                    < frmForm.DesktopBounds.Top)) _
                        Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                            > frmForm.DesktopBounds.Bottom))) Then

                e.Action = DragAction.Cancel

            End If
        End If

    End Sub
    Private Sub ListeTapis5_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseUp
        ' If the MouseUp event occurs, the user is not dragging.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' The drag source handler for ListeTapis5. Its removal logic tests list number 5.
    ''' </summary>
    Private Sub ListeTapis5_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseMove

        ' Proceed only if the left button is clicked.
        ' Proceed only if the coordinates are both not within the box.
        If ((e.Button And MouseButtons.Left) <> MouseButtons.Left) Then
            Return
        End If

        If (dragBoxFromMouseDown <> Rectangle.Empty) Then
            If Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                Try
                    MyNormalCursor = New System.Windows.Forms.Cursor("3dwarro.cur")
                    MyNoDropCursor = New System.Windows.Forms.Cursor("3dwno.cur")
                Catch
                Finally

                    ' Obtain the offset between the screen and working area.
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' Begin dragging
                    Dim dropEffect As DragDropEffects
                    dropEffect = ListeTapis5.DoDragDrop(ListeTapis5.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then
                        ' A value of 5 means ListeTapis5's DragOver ran last and the drop landed
                        ' back in this list.
                        If intNOtapisEnCoursPendantDrag = 5 Then

                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ' The insertion above the original pushed it to drag + 1.
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select

                        Else
                            ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If

                        RecalcTapisXint()

                        If indexOfItemUnderMouseToDrag > 0 Then
                            ' As for the other lists, the row above the removed one becomes
                            ' selected.
                            ListeTapis5.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis5.Items.Count > 0 Then
                                ListeTapis5.SelectedIndex = 0
                            End If
                        End If

                    End If

                    If Not MyNormalCursor Is Nothing Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not MyNoDropCursor Is Nothing Then
                        MyNoDropCursor.Dispose()
                    End If

                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()

                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Marks ListeTapis5 as the drop target and records the row under the pointer.
    ''' </summary>
    Private Sub ListeTapis5_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragOver

        If (Not ((e.Data.GetDataPresent(GetType(System.String))))) Then
            e.Effect = DragDropEffects.None
            Return
        End If

        ' The mouse locations are relative to the screen, so they must be 
        ' converted to client coordinates.

        If ((e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        Me.indexOfItemUnderMouseToDrop = Me.ListeTapis5.IndexFromPoint(ListeTapis5.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 5 ' tapis sous la souris, qui recevra le dépôt

    End Sub

    ''' <summary>
    ''' Inserts the dropped text into ListeTapis5 at the recorded row, or appends it.
    ''' </summary>
    Private Sub ListeTapis5_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragDrop

        Dim draggedItem5 As Object

        ' Ensure that the list item is indeed present in the DataFormat.
        If (e.Data.GetDataPresent(GetType(System.String))) Then

            draggedItem5 = e.Data.GetData(GetType(System.String))

            If ((e.Effect = DragDropEffects.Copy) Or (e.Effect = DragDropEffects.Move)) Then

                ' Insert the item in the specified location.
                ' We are not allowing dropping on the item.
                ' If the item is dropped on the item, it is inserted before the item,

                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis5.Items.Insert(indexOfItemUnderMouseToDrop, draggedItem5)
                    RecalcTapisXint()
                Else
                    ListeTapis5.Items.Add(draggedItem5)
                    RecalcTapisXint()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels a drag from ListeTapis5 once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis5_QueryContinueDrag(sender As Object, e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis5.QueryContinueDrag

        ' Cast the sender to a ListBox before attempting to drag.
        ' Cancel the drag if the mouse leaves the form.

        Dim listbox5 As ListBox = CType(sender, ListBox)

        If (Not (listbox5 Is Nothing)) Then
            Dim frmForm As Form = listbox5.FindForm
            If ((((((Control.MousePosition.X - Me.screenOffset.X) _
                        < frmForm.DesktopBounds.Left) _
                        Or ((Control.MousePosition.X - Me.screenOffset.X) _
                                > frmForm.DesktopBounds.Right)) _
                            Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                                    < frmForm.DesktopBounds.Top)) _
                        Or ((Control.MousePosition.Y - Me.screenOffset.Y) _
                            > frmForm.DesktopBounds.Bottom))) Then

                e.Action = DragAction.Cancel

            End If
        End If

    End Sub

    ''' <summary>
    ''' Remembers Label1 and its colour for the heading swap, sets captions and the prefix by
    ''' language, then for each list sums the times of its array, writes the heading and fills the
    ''' list from the array.
    ''' </summary>
    Private Sub FormTest_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ControlLabelTemp = Label1
        CoulStrltextTapis = Label1.BackColor

        Dim i As Integer

        Dim intTpsTapisEnCours2 As Integer

        ' Only "FR" gives the French captions; any other value of Langue, including an empty one,
        ' gives English.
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

        ' Called once the captions are set, and before the lists are filled from TabTapis1 to
        ' TabTapis5.
        MiseEnPlaceDesSauvegardesSurDisque(Me)

        '***************************
        intTpsTapisEnCours2 = 0

        ' Adds up the minutes of every element from 0 to UBound of TabTapis1.
        For i = 0 To UBound(TabTapis1)
            intTpsTapisEnCours2 = intTpsTapisEnCours2 + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))
        Next i

        ' The heading layout is prefix, digit, " = ", then total. RecalcTapisXint and the preview
        ' read the digit back as the character two places before "=", so this layout must be kept.
        Label1.Text = strTapx & "1 = " & strTpsShortMinToHm(intTpsTapisEnCours2)


        ' The list shows exactly the strings in TabTapis1, so array and list agree from the start.
        ListeTapis1.Items.AddRange(TabTapis1)
        '***************************
        intTpsTapisEnCours2 = 0
        For i = 0 To UBound(TabTapis2)
            intTpsTapisEnCours2 = intTpsTapisEnCours2 + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))
        Next i

        Label2.Text = strTapx & "2 = " & strTpsShortMinToHm(intTpsTapisEnCours2)

        ListeTapis2.Items.AddRange(TabTapis2)

        '***************************
        intTpsTapisEnCours2 = 0

        For i = 0 To UBound(TabTapis3)
            intTpsTapisEnCours2 = intTpsTapisEnCours2 + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))
        Next i

        Label3.Text = strTapx & "3 = " & strTpsShortMinToHm(intTpsTapisEnCours2)

        ListeTapis3.Items.AddRange(TabTapis3)
        '***************************
        intTpsTapisEnCours2 = 0

        For i = 0 To UBound(TabTapis4)
            intTpsTapisEnCours2 = intTpsTapisEnCours2 + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(i))
        Next i

        Label4.Text = strTapx & "4 = " & strTpsShortMinToHm(intTpsTapisEnCours2)

        ListeTapis4.Items.AddRange(TabTapis4)

        '***************************
        intTpsTapisEnCours2 = 0

        For i = 0 To UBound(TabTapis5)
            intTpsTapisEnCours2 = intTpsTapisEnCours2 + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(i))
        Next i

        Label5.Text = strTapx & "5 = " & strTpsShortMinToHm(intTpsTapisEnCours2)

        ListeTapis5.Items.AddRange(TabTapis5)

    End Sub

    ''' <summary>
    ''' Empties all five lists and refills each one from its TabSave array. The headings go back to
    ''' digits 1 to 5 in order, which undoes any heading swap.
    ''' </summary>
    Private Sub ButtonRéinit_Click(sender As Object, e As System.EventArgs) Handles ButtonRéinit.Click

        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()
        ListeTapis4.Items.Clear()
        ListeTapis5.Items.Clear()

        ' In VB an empty string and Nothing compare equal here, so an array whose first element is
        ' blank or Nothing is treated as empty. AndAlso skips the index test when the array has no
        ' elements.
        If UBound(TabSave1) > -1 AndAlso TabSave1(0) <> vbNullString Then
            ListeTapis1.Items.AddRange(TabSave1)
        End If

        If UBound(TabSave2) > -1 AndAlso TabSave2(0) <> vbNullString Then
            ListeTapis2.Items.AddRange(TabSave2)
        End If

        If UBound(TabSave3) > -1 AndAlso TabSave3(0) <> vbNullString Then
            ListeTapis3.Items.AddRange(TabSave3)
        End If

        If UBound(TabSave4) > -1 AndAlso TabSave4(0) <> vbNullString Then
            ListeTapis4.Items.AddRange(TabSave4)
        End If

        If UBound(TabSave5) > -1 AndAlso TabSave5(0) <> vbNullString Then
            ListeTapis5.Items.AddRange(TabSave5)
        End If

        ' The totals are computed by strTempsTotalDeTab straight from the saved arrays, and each
        ' heading gets its fixed digit back.
        Label1.Text = strTapx & "1 = " & strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx & "2 = " & strTempsTotalDeTab(TabSave2)
        Label3.Text = strTapx & "3 = " & strTempsTotalDeTab(TabSave3)
        Label4.Text = strTapx & "4 = " & strTempsTotalDeTab(TabSave4)
        Label5.Text = strTapx & "5 = " & strTempsTotalDeTab(TabSave5)

    End Sub

    ''' <summary>
    ''' Clears the selection in all five lists, just as the end of RecalcTapisXint does.
    ''' </summary>
    Private Sub DéSelectionne()

        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1

    End Sub

    Private Sub ButtonRet_Click(sender As Object, e As System.EventArgs) Handles ButtonRet.Click

        Close()

    End Sub
    ''' <summary>
    ''' Swaps two headings in two clicks. A first click on an unselected heading colours it Aqua and
    ''' remembers it; the next click on any heading passes both heading texts to
    ''' strIntervertitTêtesC1etC2 and restores both colours.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As System.EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click

        Select Case True
            ' Select Case True takes the first case that is true, so while a heading is Aqua any
            ' click completes the swap. Clicking the same heading again passes its text twice.
            Case ControlLabelTemp.BackColor = Color.Aqua

                strIntervertitTêtesC1etC2(ControlLabelTemp.Text, CType(sender, Label).Text)

                ' Both headings go back to the normal colour, so the next click starts a new swap.
                ControlLabelTemp.BackColor = CoulStrltextTapis
                CType(sender, Label).BackColor = CoulStrltextTapis

            ' A heading in any colour other than the stored normal one is ignored by this click.
            Case CType(sender, Label).BackColor = CoulStrltextTapis
                ControlLabelTemp = CType(sender, Label)
                CType(sender, Label).BackColor = Color.Aqua

        End Select

    End Sub
    ''' <summary>
    ''' Rebuilds TabTapis1 to TabTapis5 from the five lists and rewrites each heading as strTapx,
    ''' the mat digit it already shows and its total, so a heading swap is kept. Every split and
    ''' drop calls it, so the arrays, headings and lists agree afterwards.
    ''' </summary>
    Private Sub RecalcTapisXint()

        ' refresh the ListBox
        ListeTapis1.Refresh()
        ' Repaints the remaining lists before their contents are copied out.
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()
        ListeTapis4.Refresh()
        ListeTapis5.Refresh()


        '***************************
        ReDim TabTapis1(0)

        ' i is reused by every copy loop and totals loop below.
        Dim i As Integer

        ' For an empty list the body never runs, and TabTapis1 keeps the single Nothing element
        ' made by ReDim, so its UBound is 0, never -1.
        For i = 0 To ListeTapis1.Items.Count - 1
            ' ReDim Preserve grows the array by one element on each pass and keeps the entries
            ' already copied.
            ReDim Preserve TabTapis1(i)
            TabTapis1(i) = ListeTapis1.Items(i).ToString()
        Next i

        '***************************
        ReDim TabTapis2(0)

        For i = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(i)
            TabTapis2(i) = ListeTapis2.Items(i).ToString()
        Next i

        '***************************
        ReDim TabTapis3(0)

        For i = 0 To ListeTapis3.Items.Count - 1
            ReDim Preserve TabTapis3(i)
            TabTapis3(i) = ListeTapis3.Items(i).ToString()
        Next i

        '***************************
        ReDim TabTapis4(0)

        For i = 0 To ListeTapis4.Items.Count - 1
            ReDim Preserve TabTapis4(i)
            TabTapis4(i) = ListeTapis4.Items(i).ToString()
        Next i

        '***************************

        ReDim TabTapis5(0)

        For i = 0 To ListeTapis5.Items.Count - 1
            ReDim Preserve TabTapis5(i)
            TabTapis5(i) = ListeTapis5.Items(i).ToString()
        Next i

        ' Reset to 0 before each list's total below.
        Dim intTpsTapisEnCours As Integer

        '***************************
        intTpsTapisEnCours = 0

        ' The totals come from the rebuilt arrays, so they match what the lists now show.
        For i = 0 To UBound(TabTapis1)
            intTpsTapisEnCours = intTpsTapisEnCours + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))
        Next i

        ' Trace: with the heading "Mat 4 = 1h30", "=" is at position 7, so Mid reads one character
        ' at position 5, which is "4". Only one character is kept, so the digit must be a single
        ' character.
        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intTpsTapisEnCours)

        '***************************
        intTpsTapisEnCours = 0

        For i = 0 To UBound(TabTapis2)
            intTpsTapisEnCours = intTpsTapisEnCours + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))
        Next i

        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intTpsTapisEnCours)

        '***************************
        intTpsTapisEnCours = 0

        For i = 0 To UBound(TabTapis3)
            intTpsTapisEnCours = intTpsTapisEnCours + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))
        Next i

        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intTpsTapisEnCours)

        '***************************
        intTpsTapisEnCours = 0

        For i = 0 To UBound(TabTapis4)
            intTpsTapisEnCours = intTpsTapisEnCours + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(i))
        Next i

        Label4.Text = strTapx & Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intTpsTapisEnCours)

        '***************************
        intTpsTapisEnCours = 0

        For i = 0 To UBound(TabTapis5)
            intTpsTapisEnCours = intTpsTapisEnCours + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(i))
        Next i

        Label5.Text = strTapx & Mid(Label5.Text, InStr(Label5.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(intTpsTapisEnCours)

        ' Clears every selection; the source MouseMove then sets its own selection again after a
        ' move.
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1

    End Sub
    ''' <summary>
    ''' Copies the five arrays into TabEnr1de5 to TabEnr5de5, then fills a Rept5 report with the
    ''' title, the heading digits, each mat's total and the head and tail of up to five entries per
    ''' mat, and shows it in a modal viewer.
    ''' </summary>
    Private Sub ButtonOK_Click(sender As Object, e As System.EventArgs) Handles ButtonOK.Click

        ' Each TabEnr array goes through Met_vide_dansTB before the copies below overwrite its
        ' first elements.
        Met_vide_dansTB(TabEnr1de5)
        Met_vide_dansTB(TabEnr2de5)
        Met_vide_dansTB(TabEnr3de5)
        Met_vide_dansTB(TabEnr4de5)
        Met_vide_dansTB(TabEnr5de5)

        ' Array.Copy writes TabTapis1.Length elements starting at index 0, and it throws if
        ' TabEnr1de5 is shorter than that.
        Array.Copy(TabTapis1, TabEnr1de5, TabTapis1.Length)
        Array.Copy(TabTapis2, TabEnr2de5, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de5, TabTapis3.Length)
        Array.Copy(TabTapis4, TabEnr4de5, TabTapis4.Length)
        Array.Copy(TabTapis5, TabEnr5de5, TabTapis5.Length)

        Dim monReportdoc As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim Visu As Form2
        Dim oText As CrystalDecisions.CrystalReports.Engine.TextObject

        ' Called before the report is built, with this form and the count 5.
        MàJ_nbx_Tapis(Me, 5)

        monReportdoc = New Rept5
        Visu = New Form2

        ' The report must contain an item named "TextTitre" that is a TextObject, or this cast
        ' fails.
        oText = CType(monReportdoc.ReportDefinition.ReportObjects("TextTitre"), CrystalDecisions.CrystalReports.Engine.TextObject)
        oText.Text = TitreDeLaCompétition

        Dim strNom1, strNom2, strNom3, strNom4, strNom5 As String

        ' Uses the same character read as RecalcTapisXint, so a swapped heading sends its own
        ' digit to the report.
        strNom1 = Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1)
        strNom2 = Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1)
        strNom3 = Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1)
        strNom4 = Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1)
        strNom5 = Mid(Label5.Text, InStr(Label5.Text, "=") - 2, 1)

        ' Each digit goes into a fixed item number of the report, matched to the mats by position
        ' here.
        MetChDansItem(strNom1, 2, monReportdoc)
        MetChDansItem(strNom2, 3, monReportdoc)
        MetChDansItem(strNom3, 23, monReportdoc)
        MetChDansItem(strNom4, 42, monReportdoc)
        MetChDansItem(strNom5, 55, monReportdoc)

        ' The totals are recomputed with intSommeDeCeTap from the arrays rather than read from the
        ' heading text.
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis1)), 38, monReportdoc)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis2)), 39, monReportdoc)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis3)), 40, monReportdoc)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis4)), 53, monReportdoc)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis5)), 66, monReportdoc)
        ' Each table holds ten item numbers for one mat, used in pairs: element 2i takes the head
        ' and element 2i+1 the tail of entry i. tabtêtes serves the first mat, tabQueues the
        ' second, tabTemps the third, tabtêtes4 the fourth and tabtêtes5 the fifth.
        Dim tabtêtes() As Integer = {4, 5, 6, 7, 8, 9, 10, 19, 37, 36}
        Dim tabQueues() As Integer = {17, 16, 15, 14, 13, 12, 11, 20, 35, 34}
        Dim tabTemps() As Integer = {30, 29, 28, 27, 26, 25, 24, 31, 33, 32}

        Dim tabtêtes4() As Integer = {49, 48, 47, 46, 45, 44, 43, 50, 52, 51}
        Dim tabtêtes5() As Integer = {62, 61, 60, 59, 58, 57, 56, 63, 65, 64}

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        ' Only the first five entries of each mat reach the report, since i runs from 0 to 4 and
        ' each table has ten elements.
        For i = 0 To 4

            j = i * 2
            k = i * 2 + 1

            Select Case True
                ' UBound > i - 1 means i <= UBound, so the test passes when entry i exists. With
                ' three entries UBound is 2, so i = 0 to 2 are filled and i = 3 and 4 are blanked.
                ' An array rebuilt from an empty list keeps one Nothing element, so its entry 0
                ' takes this branch.
                Case UBound(TabTapis1) > i - 1

                    ' Trace for i = 1: j = 2 and k = 3, so the head goes to item tabtêtes(2) = 6
                    ' and the tail to item tabtêtes(3) = 7.
                    MetChDansItem(strTêteSeule(TabTapis1(i)), tabtêtes(j), monReportdoc)
                    MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(i)), tabtêtes(k), monReportdoc)

                Case Else
                    ' Missing entries are written as blanks so that every one of the ten items is
                    ' set.
                    MetChDansItem("", tabtêtes(j), monReportdoc)
                    MetChDansItem("", tabtêtes(k), monReportdoc)
            End Select

            Select Case True
                Case UBound(TabTapis2) > i - 1

                    MetChDansItem(strTêteSeule(TabTapis2(i)), tabQueues(j), monReportdoc)
                    MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(i)), tabQueues(k), monReportdoc)

                Case Else
                    MetChDansItem("", tabQueues(j), monReportdoc)
                    MetChDansItem("", tabQueues(k), monReportdoc)
            End Select

            Select Case True
                Case UBound(TabTapis3) > i - 1

                    MetChDansItem(strTêteSeule(TabTapis3(i)), tabTemps(j), monReportdoc)
                    MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(i)), tabTemps(k), monReportdoc)

                Case Else
                    MetChDansItem("", tabTemps(j), monReportdoc)
                    MetChDansItem("", tabTemps(k), monReportdoc)
            End Select

            Select Case True
                Case UBound(TabTapis4) > i - 1

                    MetChDansItem(strTêteSeule(TabTapis4(i)), tabtêtes4(j), monReportdoc)
                    MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis4(i)), tabtêtes4(k), monReportdoc)

                Case Else
                    MetChDansItem("", tabtêtes4(j), monReportdoc)
                    MetChDansItem("", tabtêtes4(k), monReportdoc)
            End Select

            Select Case True
                Case UBound(TabTapis5) > i - 1

                    MetChDansItem(strTêteSeule(TabTapis5(i)), tabtêtes5(j), monReportdoc)
                    MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis5(i)), tabtêtes5(k), monReportdoc)

                Case Else
                    MetChDansItem("", tabtêtes5(j), monReportdoc)
                    MetChDansItem("", tabtêtes5(k), monReportdoc)
            End Select

        Next i

        ' The viewer shows the filled report document.
        Visu.CrystalReportViewer1.ReportSource = monReportdoc

        ' The form waits here until the viewer is closed.
        Visu.ShowDialog()

        ' The viewer is disposed before the report is closed and disposed, so the report is no
        ' longer shown when it is released.
        Visu.Dispose()
        monReportdoc.Close()
        monReportdoc.Dispose()

    End Sub

    ''' <summary>
    ''' Hides this form while the help form is open modally, shows it again when help closes, then
    ''' disposes the help form.
    ''' </summary>
    Private Sub ButtonHelp_Click(sender As Object, e As System.EventArgs) Handles ButtonHelp.Click

        Dim FormA As New FormAide

        Me.Hide()
        FormA.ShowDialog()
        Me.Show()
        FormA.Dispose()

    End Sub

    ''' <summary>
    ''' Attached by AddHandler in the constructor. Each of the five wrappers passes its own list and
    ''' its number, 1 to 5, to the shared handler.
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

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ' Passes the drag index, the drag box, the right-click fields, Tab1 and Tab2, and
        ' RecalcTapisXint as a callback. The index and box it passes are the fields that MouseMove
        ' reads to decide whether to start a drag.
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
