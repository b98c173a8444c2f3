' Lets the user rebalance timed entries across three mats, each shown as a list box with its total
' time in a label above it, and then print the split as a Crystal report. Load fills the lists
' from the arrays TabTapis1 to TabTapis3. Double-clicking an entry splits its time in two, and
' dragging moves an entry within a list or to another one. Each split, drop and drag ends in
' RecalcTapisXint, which rebuilds those arrays from the lists and rewrites the totals. A drag
' links the source list's MouseMove, which waits in DoDragDrop, with the target list's DragOver
' and DragDrop through the shared index fields and intNOtapisEnCoursPendantDrag. ButtonOK copies
' the arrays into the report, and ButtonRéinit reloads the lists from the TabSave arrays.
Imports System.Drawing.Printing
Imports System.Environment
Imports System.Math
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class FormRepart3
    '***********************************
    '*** DEPOT DES VARIABLES
    Private Tab1(), Tab2(), TabTemp(), TabTempBis() As String, ClicD As Boolean = False, TransfertDroitEnCours As Boolean = False
    Private CtrlSourceDeClicDroitOrigine As ListBox

    ''' <summary>
    ''' Prefix of each total label, "Tapis " or "Mat " as chosen in Load; RecalcTapisXint rebuilds
    ''' the labels with it, so it must be set before any list changes.
    ''' </summary>
    Dim strTapx As String
    Dim TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' Label marked by the first click of the two-click label pairing; Load sets it to Label1 so
    ''' the first colour test never meets Nothing.
    ''' </summary>
    Dim ControlLabelTemp As Label
    ''' <summary>
    ''' Normal background colour of the total labels, read from Label1 in Load; Label1_Click treats
    ''' a label of this colour as selectable and restores this colour after a pairing.
    ''' </summary>
    Dim CoulStrltextTapis As Color


    'DRAG/DROP
    Private indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Row under the pointer in the list last hovered during a drag, set by each DragOver from
    ''' IndexFromPoint; it is -1 (ListBox.NoMatches) when the pointer is below the last row, and
    ''' DragDrop then appends. The source's MouseMove reads it after DoDragDrop returns to find
    ''' where its original row went.
    ''' </summary>
    Private indexOfItemUnderMouseToDrop As Integer

    ''' <summary>
    ''' Small box around the mouse-down point; a drag starts only once the pointer leaves it with
    ''' the left button held, and MouseUp empties it so a plain click never turns into a drag.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Top-left of the screen working area, captured when each drag starts and subtracted from the
    ''' pointer position in QueryContinueDrag.
    ''' </summary>
    Private screenOffset As Point

    ''' <summary>
    ''' Cursors loaded from files at each drag start and disposed as soon as DoDragDrop returns; a
    ''' load that fails is ignored and the drag still runs.
    ''' </summary>
    Private MyNoDropCursor As Cursor
    Private MyNormalCursor As Cursor

    ''' <summary>
    ''' The three MouseDown handlers carry no Handles clause, so these AddHandler calls are their
    ''' only wiring; adding Handles as well would run each one twice per press.
    ''' </summary>
    Sub New()
        ' Cet appel est requis par le concepteur.
        InitializeComponent()
        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
        AddHandler ListeTapis2.MouseDown, AddressOf ListeTapis2_MouseDown
        AddHandler ListeTapis3.MouseDown, AddressOf ListeTapis3_MouseDown
    End Sub

    ''' <summary>
    ''' Splits the selected entry into two entries whose times add up to the original. The first,
    ''' prefixed "(1) ", replaces it in place; the second, prefixed "(2) ", is appended at the end
    ''' of the list rather than next to it.
    ''' </summary>
    Private Sub ListeTapis1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick
        'DIVISION EN 2 PAR DBLCLICK
        Dim strCh As String, intMin As Integer, StrCh1 As String
        ' Without a selected row there is nothing to split; this also covers a double-click in an
        ' empty list.
        If ListeTapis1.SelectedIndex = -1 Then Exit Sub
        ' Only the first colon counts: everything from two characters after it is read as the time
        ' text, so a colon earlier in the entry would shift where the time is read.
        strCh = CStr(ListeTapis1.Items.Item(ListeTapis1.SelectedIndex))
        ' Mid starts two characters after the first ":", so the time must follow ": ". CInt rounds
        ' .5 to the nearest even number, so 45 minutes gives 22 for the first part and the
        ' remaining 23 for the second.
        intMin = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strCh, InStr(strCh, ":") + 2, Len(strCh))) / 2)
        StrCh1 = ChangeTempsDansStrCH1avecIntTps(strCh, intMin)
        ListeTapis1.Items.Item(ListeTapis1.SelectedIndex) = "(1) " & StrCh1
        ' The second half is the whole time minus the first half rather than a second halving, so
        ' no minute is lost to rounding.
        ListeTapis1.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh, CInt(strRetourneTpsDeChEnIntMinutes(Mid(strCh, InStr(strCh, ":") + 2, Len(strCh)))) - intMin))
        ' The mat total is unchanged by a split, but the array gains one entry and the label is
        ' rewritten.
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split as for the first list, applied to the second list.
    ''' </summary>
    Private Sub ListeTapis2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick
        'DIVISION EN 2 PAR DBLCLICK
        Dim strCh As String, intMin As Integer, StrCh1 As String
        If ListeTapis2.SelectedIndex = -1 Then Exit Sub
        strCh = CStr(ListeTapis2.Items.Item(ListeTapis2.SelectedIndex))
        intMin = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strCh, InStr(strCh, ":") + 2, Len(strCh))) / 2)
        StrCh1 = ChangeTempsDansStrCH1avecIntTps(strCh, intMin)
        ListeTapis2.Items.Item(ListeTapis2.SelectedIndex) = "(1) " & StrCh1
        ListeTapis2.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh, CInt(strRetourneTpsDeChEnIntMinutes(Mid(strCh, InStr(strCh, ":") + 2, Len(strCh)))) - intMin))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split as for the first list, applied to the third list.
    ''' </summary>
    Private Sub ListeTapis3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis3.DoubleClick
        'DIVISION EN 2 PAR DBLCLICK
        Dim strCh As String, intMin As Integer, StrCh1 As String
        If ListeTapis3.SelectedIndex = -1 Then Exit Sub
        strCh = CStr(ListeTapis3.Items.Item(ListeTapis3.SelectedIndex))
        intMin = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strCh, InStr(strCh, ":") + 2, Len(strCh))) / 2)
        StrCh1 = ChangeTempsDansStrCH1avecIntTps(strCh, intMin)
        ListeTapis3.Items.Item(ListeTapis3.SelectedIndex) = "(1) " & StrCh1
        ListeTapis3.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh, CInt(strRetourneTpsDeChEnIntMinutes(Mid(strCh, InStr(strCh, ":") + 2, Len(strCh)))) - intMin))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Ends a press without a drag: with the box emptied, MouseMove starts nothing until the next
    ''' mouse-down sets it again.
    ''' </summary>
    Private Sub ListeTapis1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Starts a drag of the row recorded at mouse-down and, once DoDragDrop returns, removes the
    ''' original row if the item was moved. The drop itself is done by the target list's DragDrop,
    ''' which runs while DoDragDrop is waiting.
    ''' </summary>
    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove
        Dim dropEffect As DragDropEffects, reste As Boolean

        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            ' The drag begins only after a mouse-down has set a box and the pointer has moved out
            ' of it, so small hand movements during a click or double-click don't start one.
            If (dragBoxFromMouseDown <> Rectangle.Empty) And (Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                ' The drag runs in Finally, so it goes ahead whether or not the cursor files could
                ' be loaded; the empty Catch swallows that failure.
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' DoDragDrop blocks until the drop ends and returns the effect chosen by the
                    ' target. By then the target's DragOver has set indexOfItemUnderMouseToDrop
                    ' and intNOtapisEnCoursPendantDrag, and on a Move its DragDrop has already
                    ' inserted a copy while the source row is still in place.
                    dropEffect = ListeTapis1.DoDragDrop(ListeTapis1.Items.Item(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then 'The item was dropped. Remove it from the ListBox.
                        ' Same list: the copy was inserted at the drop row, which may have pushed
                        ' the original down by one. Dragging row 4 to row 1 inserts at 1 and moves
                        ' the original to 5, so 5 is removed; dragging row 1 to row 4 inserts at 4
                        ' and the original stays at 1. If both are 2, the fresh copy at 2 is
                        ' removed and the list looks unchanged.
                        If intNOtapisEnCoursPendantDrag = 1 Then
                            reste = True
                            ' Select Case on True picks the first Case whose expression is True,
                            ' acting as an If/ElseIf chain.
                            Select Case reste

                                ' A drop index of -1 means DragDrop appended at the end, below the
                                ' original, so the original keeps its index.
                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1)
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' Different target list: the drop did not touch this list, so the
                            ' original is still at its own index.
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If

                        ' Rebuilding before setting the selection matters because RecalcTapisXint
                        ' clears all selections; the row chosen below therefore stays selected.
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then 'Select the previous item in the List.
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        ElseIf ListeTapis1.Items.Count > 0 Then 'Selects the first item.
                            ListeTapis1.SelectedIndex = 0
                        End If
                    End If
                    'Dispose of the cursors since they are no longer needed.
                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    ' A move has already rebuilt TabTapis1..3 and the totals above, before its
                    ' selection; any other drag result, cancelled or not, rebuilds them here.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts only text data and offers only Move, so any drop between these lists is a move. It
    ''' also records which row and which list are under the pointer for the source's MouseMove to
    ''' read later.
    ''' </summary>
    Private Sub ListeTapis1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        ' e.X and e.Y are screen coordinates, hence PointToClient; IndexFromPoint gives
        ' ListBox.NoMatches (-1) below the last row.
        indexOfItemUnderMouseToDrop = ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Puts the dragged text at the row last seen by DragOver, or at the end when that row was -1;
    ''' the source list removes its original afterwards in MouseMove.
    ''' </summary>
    Private Sub ListeTapis1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop
        Dim item As Object
        If e.Data.GetDataPresent(GetType(System.String)) Then
            item = e.Data.GetData(GetType(System.String))
            ' DragOver never proposes Copy, so in practice only Move reaches here; any other
            ' effect leaves the list unchanged.
            If (e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move) Then 'Insert the item into the List.
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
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
    ''' Cancels the drag when the pointer leaves the form's desktop bounds. A cancelled drag makes
    ''' DoDragDrop return None, so MouseMove removes nothing and only recalculates.
    ''' </summary>
    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag
        Dim dataList As ListBox, dataForm As Form, screenPos As Point

        dataList = CType(sender, ListBox)
        If Not (dataList Is Nothing) Then
            dataForm = dataList.FindForm()

            'Abort the drag-and-drop by canceling the whole operation.
            screenPos = MousePosition

            ' Subtracting the working-area origin turns the screen pointer into the same desktop
            ' coordinates as DesktopBounds. Example: with a working area starting at (0, 40) and a
            ' form whose desktop top is 100, a pointer at screen y 130 tests 90 < 100 and cancels.
            If (screenPos.X - screenOffset.X < dataForm.DesktopBounds.Left) Or (MousePosition.X - screenOffset.X > _
            dataForm.DesktopBounds.Right) Or (MousePosition.Y - screenOffset.Y < dataForm.DesktopBounds.Top) Or _
            (MousePosition.Y - screenOffset.Y > dataForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Same drag logic as the first list, with 2 as the number compared against
    ''' intNOtapisEnCoursPendantDrag.
    ''' </summary>
    Private Sub ListeTapis2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove
        Dim dropEffect As DragDropEffects, reste As Boolean

        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If (dragBoxFromMouseDown <> Rectangle.Empty) And (Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    dropEffect = ListeTapis2.DoDragDrop(ListeTapis2.Items.Item(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then 'The item was dropped. Remove it from the ListBox.
                        If intNOtapisEnCoursPendantDrag = 2 Then
                            reste = True
                            Select Case reste

                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1)
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If

                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then 'Select the previous item in the List.
                            ListeTapis2.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        ElseIf ListeTapis2.Items.Count > 0 Then 'Selects the first item.
                            ListeTapis2.SelectedIndex = 0
                        End If
                    End If
                    'Dispose of the cursors since they are no longer needed.
                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the first list's DragOver; it marks list 2 as the drop target.
    ''' </summary>
    Private Sub ListeTapis2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = ListeTapis2.IndexFromPoint(ListeTapis2.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Same insertion rule as the first list's DragDrop.
    ''' </summary>
    Private Sub ListeTapis2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop
        Dim item As Object
        If e.Data.GetDataPresent(GetType(System.String)) Then
            item = e.Data.GetData(GetType(System.String))
            If (e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move) Then 'Insert the item into the List.
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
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
    ''' Same cancel rule as the first list.
    ''' </summary>
    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag
        Dim dataList As ListBox, dataForm As Form, screenPos As Point
        dataList = CType(sender, ListBox)
        If Not (dataList Is Nothing) Then
            dataForm = dataList.FindForm()
            'Abort the drag-and-drop by canceling the whole operation.
            screenPos = MousePosition
            If (screenPos.X - screenOffset.X < dataForm.DesktopBounds.Left) Or (MousePosition.X - screenOffset.X > _
            dataForm.DesktopBounds.Right) Or (MousePosition.Y - screenOffset.Y < dataForm.DesktopBounds.Top) Or _
            (MousePosition.Y - screenOffset.Y > dataForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub


    Private Sub ListeTapis3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Same drag logic as the first list, with 3 as the number compared against
    ''' intNOtapisEnCoursPendantDrag.
    ''' </summary>
    Private Sub ListeTapis3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove
        Dim dropEffect As DragDropEffects, reste As Boolean

        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If (dragBoxFromMouseDown <> Rectangle.Empty) And (Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    dropEffect = ListeTapis3.DoDragDrop(ListeTapis3.Items.Item(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    If dropEffect = DragDropEffects.Move Then 'The item was dropped. Remove it from the ListBox.
                        If intNOtapisEnCoursPendantDrag = 3 Then
                            reste = True
                            Select Case reste

                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1)
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If

                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then 'Select the previous item in the List.
                            ListeTapis3.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        ElseIf ListeTapis3.Items.Count > 0 Then 'Selects the first item.
                            ListeTapis3.SelectedIndex = 0
                        End If
                    End If
                    'Dispose of the cursors since they are no longer needed.
                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the first list's DragOver; it marks list 3 as the drop target.
    ''' </summary>
    Private Sub ListeTapis3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = ListeTapis3.IndexFromPoint(ListeTapis3.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 3 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Same insertion rule as the first list's DragDrop.
    ''' </summary>
    Private Sub ListeTapis3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop
        Dim item As Object
        If e.Data.GetDataPresent(GetType(System.String)) Then
            item = e.Data.GetData(GetType(System.String))
            If (e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move) Then 'Insert the item into the List.
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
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
    ''' Same cancel rule as the first list.
    ''' </summary>
    Private Sub ListeTapis3_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag
        Dim dataList As ListBox, dataForm As Form, screenPos As Point
        dataList = CType(sender, ListBox)
        If Not (dataList Is Nothing) Then
            dataForm = dataList.FindForm() 'Abort the drag-and-drop by canceling the whole operation.
            screenPos = MousePosition
            If (screenPos.X - screenOffset.X < dataForm.DesktopBounds.Left) Or (MousePosition.X - screenOffset.X > _
            dataForm.DesktopBounds.Right) Or (MousePosition.Y - screenOffset.Y < dataForm.DesktopBounds.Top) Or _
            (MousePosition.Y - screenOffset.Y > dataForm.DesktopBounds.Bottom) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the captions for the language, then shows each mat's entries with their total. Each
    ''' label must read prefix, mat digit, " = ", total, because RecalcTapisXint and ButtonOK later
    ''' pick out the digit two characters before "=".
    ''' </summary>
    Private Sub FormRepart3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer, temp As Integer
        ' Seeds the label-pairing state: the first pairing compares against Label1, and Label1's
        ' starting colour becomes the normal one.
        ControlLabelTemp = Label1
        CoulStrltextTapis = Label1.BackColor

        ' Any value of Langue other than "FR" gives the English captions.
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

        ' Called with this form before any TabTapis array is read.
        MiseEnPlaceDesSauvegardesSurDisque(Me)

        'AFFICHAGE TAPIS1
        temp = 0
        ' Sums each entry's minutes: entries of 40, 35 and 50 minutes give 125, which
        ' strTpsShortMinToHm formats. CShort limits a total to 32767 minutes; a larger one raises
        ' an OverflowException.
        For i = 0 To UBound(TabTapis1)
            temp = temp + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))
        Next
        Label1.Text = strTapx & "1 = " & (strTpsShortMinToHm(CShort(temp)))
        ListeTapis1.Items.AddRange(TabTapis1)

        'AFFICHAGE TAPIS2
        temp = 0
        For i = 0 To UBound(TabTapis2)
            temp = temp + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))
        Next
        Label2.Text = strTapx & "2 = " & (strTpsShortMinToHm(CShort(temp)))
        ListeTapis2.Items.AddRange(TabTapis2)

        'AFFICHAGE TAPIS3
        temp = 0
        For i = 0 To UBound(TabTapis3)
            temp = temp + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))
        Next
        Label3.Text = strTapx & "3 = " & (strTpsShortMinToHm(CShort(temp)))
        ListeTapis3.Items.AddRange(TabTapis3)
    End Sub

    ''' <summary>
    ''' Discards the current split: clears the three lists, refills each from its TabSave array when
    ''' that array holds at least one entry whose first element is not Nothing, then sets each label
    ''' from the same array.
    ''' </summary>
    Private Sub ButtonRéinit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click
        'BOUTON RAZ LISTEN
        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()

        ' AndAlso keeps TabSave1(0) from being read when the array is empty, where it would throw.
        If UBound(TabSave1) > -1 AndAlso Not (TabSave1(0) = Nothing) Then
            ListeTapis1.Items.AddRange(TabSave1)
        End If
        If UBound(TabSave2) > -1 AndAlso Not (TabSave2(0) = Nothing) Then
            ListeTapis2.Items.AddRange(TabSave2)
        End If
        If UBound(TabSave3) > -1 AndAlso Not (TabSave3(0) = Nothing) Then
            ListeTapis3.Items.AddRange(TabSave3)
        End If

        ' The labels are set even when the matching list stayed empty.
        Label1.Text = strTapx & "1 = " & (strTempsTotalDeTab(TabSave1))
        Label2.Text = strTapx & "2 = " & (strTempsTotalDeTab(TabSave2))
        Label3.Text = strTapx & "3 = " & (strTempsTotalDeTab(TabSave3))
    End Sub

    ''' <summary>
    ''' Clears the selection in all three lists, the same step RecalcTapisXint ends with.
    ''' </summary>
    Private Sub DéSelectionne()
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
    End Sub

    Private Sub ButtonRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        'BOUTON RETOUR

        Me.Close()

    End Sub


    ''' <summary>
    ''' Two-click pairing of total labels. When no label is marked, clicking one in the normal
    ''' colour turns it Aqua and remembers it; a label of another colour is ignored. When a label is
    ''' marked, the next click on any label passes the marked label's text and the clicked label's
    ''' text to strIntervertitTêtesC1etC2 and restores both colours. Example: click Label2, then
    ''' Label3, and the call gets Label2.Text and Label3.Text; clicking the marked label again
    ''' passes the same text twice.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label3.Click, Label2.Click
        Dim reste As Boolean
        reste = True
        Select Case reste
            Case ControlLabelTemp.BackColor = Color.Aqua
                strIntervertitTêtesC1etC2(ControlLabelTemp.Text, CType(sender, Label).Text)
                ControlLabelTemp.BackColor = CoulStrltextTapis
                CType(sender, Label).BackColor = CoulStrltextTapis
            Case CType(sender, Label).BackColor = CoulStrltextTapis
                ControlLabelTemp = CType(sender, Label)
                CType(sender, Label).BackColor = Color.Aqua

        End Select
    End Sub


    ''' <summary>
    ''' Brings the TabTapis arrays and the total labels back in line with what the three lists now
    ''' hold, then clears every selection. It is called after each split and drop and handed to
    ''' ClicSurUnTapis, so the arrays match the lists when ButtonOK reads them.
    ''' </summary>
    Private Sub RecalcTapisXint()
        Dim intX As Integer, i As Integer
        ListeTapis1.Refresh()
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()

        'RECALCUL DES 3 TAPIS
        ReDim TabTapis1(-1)
        ' ReDim to no slot and then Preserve means an empty list leaves an empty array. UBound is
        ' then -1, so the total loops and ButtonOK_Click skip it.
        For i = 0 To ListeTapis1.Items.Count - 1
            ' ReDim Preserve grows the array by one slot per item while keeping the earlier
            ' entries.
            ReDim Preserve TabTapis1(i)
            TabTapis1(i) = ListeTapis1.Items(i).ToString
        Next

        ReDim TabTapis2(-1)
        For i = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(i)
            TabTapis2(i) = ListeTapis2.Items(i).ToString
        Next

        ReDim TabTapis3(-1)
        For i = 0 To ListeTapis3.Items.Count - 1
            ReDim Preserve TabTapis3(i)
            TabTapis3(i) = ListeTapis3.Items(i).ToString
        Next

        intX = 0
        For i = 0 To UBound(TabTapis1)
            intX = intX + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))
        Next
        ' Keeps the mat's digit: in "Tapis 1 = …" the "=" is at position 9, so Mid takes the one
        ' character at 7, "1"; with "Mat 1 = …" the positions are 7 and 5. The digit must be a
        ' single character, and the label is rebuilt with the current language prefix.
        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " = " & (strTpsShortMinToHm(CShort(intX)))

        intX = 0
        For i = 0 To UBound(TabTapis2)
            intX = intX + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))
        Next
        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " = " & (strTpsShortMinToHm(CShort(intX)))

        intX = 0
        For i = 0 To UBound(TabTapis3)
            intX = intX + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))
        Next
        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " = " & (strTpsShortMinToHm(CShort(intX)))

        ' Décochage;
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Fills the three-mat report from the current arrays and shows it in a modal Form2 viewer; the
    ''' arrays are read as they stand, so they must already match the lists.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        'CLIC SUR LE BOUTON OK 

        Dim titre1 As String, titre2 As String, titre3 As String
        Dim Rept3toOpen As ReportDocument
        Dim MyForm2a As Form2
        Dim TabConcerneL1, TabConcerneL2, TabConcerneL3 As Integer()
        Dim TextTitreDeLaCompet As TextObject
        Dim i As Integer, indicepaire, indiceimpaire As Integer
        'Création du tableau qui va contenir les états TapN.
        Met_vide_dansTB(TabEnr1de3)
        Met_vide_dansTB(TabEnr2de3)
        Met_vide_dansTB(TabEnr3de3)
        'Routine qui va mettre les tapis dans les tableaux de TAPX.
        Array.Copy(TabTapis1, TabEnr1de3, TabTapis1.Length)
        Array.Copy(TabTapis2, TabEnr2de3, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de3, TabTapis3.Length)

        MàJ_nbx_Tapis(Me, 3)

        Rept3toOpen = New Rept3() 'REPORT TO OPEN
        MyForm2a = New Form2

        ' The report must contain a text object named "TextTitre"; it receives the competition
        ' title.
        TextTitreDeLaCompet = CType(Rept3toOpen.ReportDefinition.ReportObjects("TextTitre"), TextObject)
        TextTitreDeLaCompet.Text = TitreDeLaCompétition

        ' Each title is the single character two places before "=", the mat digit written by Load
        ' and RecalcTapisXint.
        titre1 = Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1)
        titre2 = Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1)
        titre3 = Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1)

        ' Field numbers per mat as used here: mat 1 takes title 2, total 38 and the numbers in
        ' TabConcerneL1; mat 2 takes 3, 39 and TabConcerneL2; mat 3 takes 23, 40 and
        ' TabConcerneL3.
        MetChDansItem(titre1, 2, Rept3toOpen)
        MetChDansItem(titre2, 3, Rept3toOpen)
        MetChDansItem(titre3, 23, Rept3toOpen)

        'METTRE TEMPS TAPIS DANS CASE ROUGE:
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis1))), 38, Rept3toOpen)
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis2))), 39, Rept3toOpen)
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis3))), 40, Rept3toOpen)

        ' Each array lists ten field numbers for five rows: position 2i gets row i's head text and
        ' position 2i+1 its tail in parentheses, so row 0 of mat 1 goes to fields 4 and 5.
        TabConcerneL1 = New Integer() {4, 5, 6, 7, 8, 9, 10, 19, 37, 36}
        TabConcerneL2 = New Integer() {17, 16, 15, 14, 13, 12, 11, 20, 35, 34}
        TabConcerneL3 = New Integer() {30, 29, 28, 27, 26, 25, 24, 31, 33, 32}

        'MET LES VARIABLES DE TAPIS DANS LA SURCOUCHE DU RAPPORT
        For i = 0 To 4
            indicepaire = i * 2
            indiceimpaire = i * 2 + 1
            ' UBound > i - 1 means entry i exists: with three entries (UBound 2), rows 0 to 2 are
            ' filled and rows 3 and 4 get empty text; an empty array (UBound -1) blanks all five.
            If UBound(TabTapis1) > i - 1 Then
                MetChDansItem(strTêteSeule(TabTapis1(i)), TabConcerneL1(indicepaire), Rept3toOpen)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(i)), TabConcerneL1(indiceimpaire), Rept3toOpen)
            Else
                MetChDansItem("", TabConcerneL1(indicepaire), Rept3toOpen)
                MetChDansItem("", TabConcerneL1(indiceimpaire), Rept3toOpen)
            End If

            If UBound(TabTapis2) > i - 1 Then
                MetChDansItem(strTêteSeule(TabTapis2(i)), TabConcerneL2(indicepaire), Rept3toOpen)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(i)), TabConcerneL2(indiceimpaire), Rept3toOpen)
            Else
                MetChDansItem("", TabConcerneL2(indicepaire), Rept3toOpen)
                MetChDansItem("", TabConcerneL2(indiceimpaire), Rept3toOpen)
            End If

            If UBound(TabTapis3) > i - 1 Then
                MetChDansItem(strTêteSeule(TabTapis3(i)), TabConcerneL3(indicepaire), Rept3toOpen)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(i)), TabConcerneL3(indiceimpaire), Rept3toOpen)
            Else
                MetChDansItem("", TabConcerneL3(indicepaire), Rept3toOpen)
                MetChDansItem("", TabConcerneL3(indiceimpaire), Rept3toOpen)
            End If

        Next
        'PASSE LE RAPPORT EN SOURCE POUR LA FORM
        MyForm2a.CrystalReportViewer1.ReportSource = Rept3toOpen
        'AFFICHE LA FORM2
        MyForm2a.ShowDialog()
        'DESTRUCTION DE LA FORM2 EN FERMANT
        MyForm2a.Dispose()
        ' ShowDialog blocks until the viewer closes, so the report is closed and disposed only
        ' after the viewer form that used it as its source is gone.
        Rept3toOpen.Close()
        Rept3toOpen.Dispose()
    End Sub

    ''' <summary>
    ''' Hides this form while the help form is open modally, shows it again when that closes, then
    ''' disposes the help form.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim FormAideF5 As New FormAide

        Me.Hide()
        FormAideF5.ShowDialog()
        Me.Show()
        FormAideF5.Dispose()
    End Sub

    ''' <summary>
    ''' Forwards with the list and its mat number, so one routine serves all three lists.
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

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ' The drag fields and right-click state of this form go to ClicSurUnTapis along with
        ' RecalcTapisXint as a delegate, so that routine can rebuild this form's arrays and
        ' totals.
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
