Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Windows.Forms
Public Class FormRepart5bis
    ''' <summary>
    ''' Mat prefix, either "Tapis " or "Mat ", set in Load. Every label text is built as strTapx
    ''' &amp; digit &amp; " = " &amp; time, and ButtonOK_Click depends on that layout.
    ''' </summary>
    Private strTapx As String
    ''' <summary>
    ''' Index of the dragged item in the source list. It is used to pick the dragged data and to
    ''' remove the original after a Move.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Shared by all five lists. It is written by whichever list's DragOver ran last, and read both
    ''' by the target's DragDrop and by the source's MouseMove after DoDragDrop returns.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrop As Integer
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Working-area origin captured when a drag begins. QueryContinueDrag subtracts it from the
    ''' pointer position.
    ''' </summary>
    Private screenOffset As Point

    Private MyNoDropCursor, MyNormalCursor As Cursor


    Private Tab1(), Tab2(), TabTemp() As String
    Private TransfertDroitEnCours As Boolean = False
    Private CtrlSourceDeClicDroitOrigine As System.Windows.Forms.ListBox
    Private TexteTempDeLabelTapis As String = ""
    Private ControlLabelTemp As Label
    Private CoulStrltextTapis As Color

    Public Sub New()
        InitializeComponent()
        ' MouseDown is attached here with AddHandler while the other list events use Handles
        ' clauses. Also adding Handles ListeTapisN.MouseDown to those methods would run them
        ' twice.
        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
        AddHandler ListeTapis2.MouseDown, AddressOf ListeTapis2_MouseDown
        AddHandler ListeTapis3.MouseDown, AddressOf ListeTapis3_MouseDown
        AddHandler ListeTapis4.MouseDown, AddressOf ListeTapis4_MouseDown
        AddHandler ListeTapis5.MouseDown, AddressOf ListeTapis5_MouseDown
    End Sub

#Region "Gestion des contrôles"
    Private Sub ListeTapis1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick
        Dim TpsDeCe0, TpsVal, Ch1, Ch2 As String
        Dim demiTempsDeCeCh0 As Integer
        ' A double-click on empty space leaves SelectedIndex at -1, so nothing is split.
        If ListeTapis1.SelectedIndex < 0 Then Exit Sub
        TpsDeCe0 = ListeTapis1.Items.Item(ListeTapis1.SelectedIndex)
        ' The time part starts two characters after the first ":", skipping the colon and the
        ' space after it. Len only serves as an upper bound for Mid.
        TpsVal = Mid(TpsDeCe0, InStr(TpsDeCe0, ":") + 2, Len(TpsDeCe0))
        ' The / operator yields a Double, and assigning it to an Integer rounds half to even: 30
        ' min gives 15, 35 gives 18, 45 gives 22.
        demiTempsDeCeCh0 = strRetourneTpsDeChEnIntMinutes(TpsVal) / 2
        ' Both halves are built from the unchanged original text; the second carries what remains
        ' of the time, so the two add up to it.
        Ch1 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, demiTempsDeCeCh0)
        ListeTapis1.Items.Item(ListeTapis1.SelectedIndex) = "(1) " & Ch1
        Ch2 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, strRetourneTpsDeChEnIntMinutes(TpsVal) - demiTempsDeCeCh0)
        ' The second half goes to the end of the list, not next to the first.
        ListeTapis1.Items.Add("(2) " & Ch2)
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split as ListeTapis1_DoubleClick, applied to this list.
    ''' </summary>
    Private Sub ListeTapis2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick
        Dim TpsDeCe0, TpsVal, Ch1, Ch2 As String
        Dim demiTempsDeCeCh0 As Integer
        If ListeTapis2.SelectedIndex < 0 Then Exit Sub
        TpsDeCe0 = ListeTapis2.Items.Item(ListeTapis2.SelectedIndex)
        TpsVal = Mid(TpsDeCe0, InStr(TpsDeCe0, ":") + 2, Len(TpsDeCe0))
        demiTempsDeCeCh0 = strRetourneTpsDeChEnIntMinutes(TpsVal) / 2
        Ch1 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, demiTempsDeCeCh0)
        ListeTapis2.Items.Item(ListeTapis2.SelectedIndex) = "(1) " & Ch1
        Ch2 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, strRetourneTpsDeChEnIntMinutes(TpsVal) - demiTempsDeCeCh0)
        ListeTapis2.Items.Add("(2) " & Ch2)
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Same split as ListeTapis1_DoubleClick, applied to this list.
    ''' </summary>
    Private Sub ListeTapis3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis3.DoubleClick
        Dim TpsDeCe0, TpsVal, Ch1, Ch2 As String
        Dim demiTempsDeCeCh0 As Integer
        If ListeTapis3.SelectedIndex < 0 Then Exit Sub
        TpsDeCe0 = ListeTapis3.Items.Item(ListeTapis3.SelectedIndex)
        TpsVal = Mid(TpsDeCe0, InStr(TpsDeCe0, ":") + 2, Len(TpsDeCe0))
        demiTempsDeCeCh0 = strRetourneTpsDeChEnIntMinutes(TpsVal) / 2
        Ch1 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, demiTempsDeCeCh0)
        ListeTapis3.Items.Item(ListeTapis3.SelectedIndex) = "(1) " & Ch1
        Ch2 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, strRetourneTpsDeChEnIntMinutes(TpsVal) - demiTempsDeCeCh0)
        ListeTapis3.Items.Add("(2) " & Ch2)
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split as ListeTapis1_DoubleClick, applied to this list.
    ''' </summary>
    Private Sub ListeTapis4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis4.DoubleClick
        Dim TpsDeCe0, TpsVal, Ch1, Ch2 As String
        Dim demiTempsDeCeCh0 As Integer
        If ListeTapis4.SelectedIndex < 0 Then Exit Sub
        TpsDeCe0 = ListeTapis4.Items.Item(ListeTapis4.SelectedIndex)
        TpsVal = Mid(TpsDeCe0, InStr(TpsDeCe0, ":") + 2, Len(TpsDeCe0))
        demiTempsDeCeCh0 = strRetourneTpsDeChEnIntMinutes(TpsVal) / 2
        Ch1 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, demiTempsDeCeCh0)
        ListeTapis4.Items.Item(ListeTapis4.SelectedIndex) = "(1) " & Ch1
        Ch2 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, strRetourneTpsDeChEnIntMinutes(TpsVal) - demiTempsDeCeCh0)
        ListeTapis4.Items.Add("(2) " & Ch2)
        RecalcTapisXint()
    End Sub
    ''' <summary>
    ''' Same split as ListeTapis1_DoubleClick, applied to this list.
    ''' </summary>
    Private Sub ListeTapis5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis5.DoubleClick
        Dim TpsDeCe0, TpsVal, Ch1, Ch2 As String
        Dim demiTempsDeCeCh0 As Integer
        If ListeTapis5.SelectedIndex < 0 Then Exit Sub
        TpsDeCe0 = ListeTapis5.Items.Item(ListeTapis5.SelectedIndex)
        TpsVal = Mid(TpsDeCe0, InStr(TpsDeCe0, ":") + 2, Len(TpsDeCe0))
        demiTempsDeCeCh0 = strRetourneTpsDeChEnIntMinutes(TpsVal) / 2
        Ch1 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, demiTempsDeCeCh0)
        ListeTapis5.Items.Item(ListeTapis5.SelectedIndex) = "(1) " & Ch1
        Ch2 = ChangeTempsDansStrCH1avecIntTps(TpsDeCe0, strRetourneTpsDeChEnIntMinutes(TpsVal) - demiTempsDeCeCh0)
        ListeTapis5.Items.Add("(2) " & Ch2)
        RecalcTapisXint()
    End Sub
#End Region

#Region "Drap&BadeMouseDownTapis1"

    Private Sub ListeTapis1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        ' Disarms the drag so a later move over the list cannot start one from a stale rectangle.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub ' ListeTapis1_MouseUp

    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove

        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then

            ' A drag starts only after the pointer leaves dragBoxFromMouseDown with the left
            ' button down. Rectangle.Empty means no drag is armed.
            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                ' Creates custom cursors based on the drag-and-drop 
                ' operation the application is in 
                Try
                    ' Failures loading the cursor files are swallowed. The drag itself runs in
                    ' Finally, so it still happens when the .cur files are missing.
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' Something bad happened, user will just see mouse cursor 
                Finally

                    ' Retrieve the client coordinates of the drop location. 
                    screenOffset = SystemInformation.WorkingArea.Location

                    ' Proceed with the drag-and-drop, passing in the list item.                    
                    Dim dropEffect As DragDropEffects = ListeTapis1.DoDragDrop(ListeTapis1.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    ' If the drag operation was a move then remove the item. 
                    If dropEffect = DragDropEffects.Move Then

                        ' Lorsqu'on passe d'un contrôle à l'autre l'ordre d'execution est: MOUSEMOUVE du contrôle de dep puis
                        ' DRAGDROP du contrôle d'arrivée, puis MouseUp puis le dragdrop du reste de l'opération qui ne présente plus d'effet.
                        ' Donc on supprime le drap à la source au premier mouvement de la souris lorsqu'on a changé de contrôle.

                        If intNOtapisEnCoursPendantDrag = 1 Then
                            ' DoDragDrop blocks until the drop completes, and the receiving list's
                            ' DragDrop inserts the item before control returns here. When source
                            ' and target are the same list, the removal has to allow for that
                            ' insertion.
                            Select Case True
                                ' A drop index at or after the dragged one, or -1 (the item was
                                ' appended), does not shift the original, so it is removed at its
                                ' recorded index. With equal indexes both entries are the same
                                ' string, so either may go.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ' The drop index lies above the dragged index. The inserted
                                    ' copy pushed the original down one slot, so the original now
                                    ' sits at indexOfItemUnderMouseToDrag + 1.
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' Otherwise no shift is accounted for and the item is removed at its
                            ' recorded index.
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        ' Rebuilds TabTapis1..5 from all five lists, so both the source and the
                        ' target totals change.
                        RecalcTapisXint()

                        ' Select the previous item in the list as long as the list has an item. 
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1

                        ElseIf ListeTapis1.Items.Count > 0 Then

                            'Selects the first item.
                            ListeTapis1.SelectedIndex = 0

                        End If

                    End If

                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()

                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    ' A move has already recalculated above, before its selection; any other drag
                    ' result recalculates here.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub ' ListeTapis1_MouseMove

#End Region

#Region "Drap&BadeDragOverTapis1"

    Private Sub ListeTapis1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        ' Allow drops only if the drag source has a DragDropEffect of Move. 
        ' Drops from other drag sources, such as Explorer, are Copy or Link 
        ' and are not allowable operations.  
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            ' Only Move is ever granted here, so the DragDrop handlers and the source's dropEffect
            ' see Move or None.
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' Recorded on every DragOver, so DragDrop and the source's removal both use the last
        ' hovered position. IndexFromPoint gives NoMatches (-1) below the last item, which makes
        ' DragDrop append.
        indexOfItemUnderMouseToDrop = ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
    End Sub
#End Region

#Region "Drap&BadeDragDropTapis1"

    Private Sub ListeTapis1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop


        If e.Data.GetDataPresent(GetType(System.String)) Then

            Dim item As Object = e.Data.GetData(GetType(System.String))

            ' Copy is accepted too, although the DragOver handlers in this form never set it.
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then

                ' Insert the item in the specified location. 
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ' Insert places the dropped item before the one under the cursor.
                    ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis1.Items.Add(item)
                    RecalcTapisXint()
                End If

            End If
        End If
    End Sub

#End Region

#Region "Drap&BadeQueryContinueDragTapis1"

    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag
        ' End the drag-and-drop operation if 
        ' the user moves off the form and set
        ' the action to cancel so the list item
        ' does not "snap back" to its original location. 
        Dim bnCours As ListBox = CType(sender, ListBox)
        If Not (bnCours Is Nothing) Then
            Dim frmCours As Form = bnCours.FindForm
            ' screenOffset is the working-area origin captured when the drag began. Once the
            ' pointer leaves the form's desktop bounds the drag is cancelled, DoDragDrop returns
            ' None and the source keeps its item.
            If MousePosition.X - screenOffset.X < frmCours.DesktopBounds.Left Or MousePosition.X - screenOffset.X > frmCours.DesktopBounds.Right Or MousePosition.Y - screenOffset.Y < frmCours.DesktopBounds.Top Or MousePosition.Y - screenOffset.Y > frmCours.DesktopBounds.Bottom Then e.Action = DragAction.Cancel
        End If

    End Sub
#End Region


#Region "Drap&BadeMouseDownTapis2"
    Private Sub ListeTapis2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub ' ListeTapis2_MouseUp

    ''' <summary>
    ''' Same drag start and removal as ListeTapis1_MouseMove, for this list.
    ''' </summary>
    Private Sub ListeTapis2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove

        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then

            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                ' Creates custom cursors based on the drag-and-drop 
                ' operation the application is in 
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' Something bad happened, user will just see mouse cursor 
                Finally

                    ' Retrieve the client coordinates of the drop location. 
                    screenOffset = SystemInformation.WorkingArea.Location

                    ' Proceed with the drag-and-drop, passing in the list item.                    
                    Dim dropEffect As DragDropEffects = ListeTapis2.DoDragDrop(ListeTapis2.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    ' If the drag operation was a move then remove the item. 
                    If dropEffect = DragDropEffects.Move Then

                        ' Lorsqu'on passe d'un contrôle à l'autre l'ordre d'execution est: MOUSEMOUVE du contrôle de dep puis
                        ' DRAGDROP du contrôle d'arrivée, puis MouseUp puis le dragdrop du reste de l'opération qui ne présente plus d'effet.
                        ' Donc on supprime le drap à la source au premier mouvement de la souris lorsqu'on a changé de contrôle.

                        If intNOtapisEnCoursPendantDrag = 2 Then
                            ' Same shift rule as for mat 1: in this list, a drop above the old
                            ' slot moves the original to index + 1.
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

                        ' Select the previous item in the list as long as the list has an item. 
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis2.SelectedIndex = indexOfItemUnderMouseToDrag - 1

                        ElseIf ListeTapis2.Items.Count > 0 Then

                            'Selects the first item.
                            ListeTapis2.SelectedIndex = 0

                        End If

                    End If

                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()

                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub ' ListeTapis2_MouseMove

#End Region

#Region "Drap&BadeDragOverTapis2"

    Private Sub ListeTapis2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        ' Allow drops only if the drag source has a DragDropEffect of Move. 
        ' Drops from other drag sources, such as Explorer, are Copy or Link 
        ' and are not allowable operations.  
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' Written into the shared drop index, like mat 1.
        indexOfItemUnderMouseToDrop = ListeTapis2.IndexFromPoint(ListeTapis2.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt
    End Sub
#End Region

#Region "Drap&BadeDragDropTapis2"

    Private Sub ListeTapis2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop


        If e.Data.GetDataPresent(GetType(System.String)) Then

            Dim item As Object = e.Data.GetData(GetType(System.String))

            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then

                ' Insert the item in the specified location. 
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

#End Region

#Region "Drap&BadeQueryContinueDragTapis2"
    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag
        ' End the drag-and-drop operation if 
        ' the user moves off the form and set
        ' the action to cancel so the list item
        ' does not "snap back" to its original location. 
        Dim bnCours As ListBox = CType(sender, ListBox)
        If Not (bnCours Is Nothing) Then
            Dim frmCours As Form = bnCours.FindForm
            If MousePosition.X - screenOffset.X < frmCours.DesktopBounds.Left Or MousePosition.X - screenOffset.X > frmCours.DesktopBounds.Right Or MousePosition.Y - screenOffset.Y < frmCours.DesktopBounds.Top Or MousePosition.Y - screenOffset.Y > frmCours.DesktopBounds.Bottom Then e.Action = DragAction.Cancel
        End If
    End Sub
#End Region


#Region "Drap&BadeMouseDownTapis3"
    Private Sub ListeTapis3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub ' ListeTapis3_MouseUp

    ''' <summary>
    ''' Same drag start and removal as ListeTapis1_MouseMove, for this list.
    ''' </summary>
    Private Sub ListeTapis3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove

        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then

            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                ' Creates custom cursors based on the drag-and-drop 
                ' operation the application is in 
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' Something bad happened, user will just see mouse cursor 
                Finally

                    ' Retrieve the client coordinates of the drop location. 
                    screenOffset = SystemInformation.WorkingArea.Location

                    ' Proceed with the drag-and-drop, passing in the list item.                    
                    Dim dropEffect As DragDropEffects = ListeTapis3.DoDragDrop(ListeTapis3.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    ' If the drag operation was a move then remove the item. 
                    If dropEffect = DragDropEffects.Move Then

                        ' Lorsqu'on passe d'un contrôle à l'autre l'ordre d'execution est: MOUSEMOUVE du contrôle de dep puis
                        ' DRAGDROP du contrôle d'arrivée, puis MouseUp puis le dragdrop du reste de l'opération qui ne présente plus d'effet.
                        ' Donc on supprime le drap à la source au premier mouvement de la souris lorsqu'on a changé de contrôle.

                        If intNOtapisEnCoursPendantDrag = 3 Then
                            ' Same shift rule as for mat 1: in this list, a drop above the old
                            ' slot moves the original to index + 1.
                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()

                        ' Select the previous item in the list as long as the list has an item. 
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis3.SelectedIndex = indexOfItemUnderMouseToDrag - 1

                        ElseIf ListeTapis3.Items.Count > 0 Then

                            'Selects the first item.
                            ListeTapis3.SelectedIndex = 0

                        End If

                    End If

                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()

                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub ' ListeTapis3_MouseMove

#End Region

#Region "Drap&BadeDragOverTapis3"

    Private Sub ListeTapis3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        ' Allow drops only if the drag source has a DragDropEffect of Move. 
        ' Drops from other drag sources, such as Explorer, are Copy or Link 
        ' and are not allowable operations.  
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' Written into the shared drop index, like mat 1.
        indexOfItemUnderMouseToDrop = ListeTapis3.IndexFromPoint(ListeTapis3.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 3 ' tapis sous la souris, qui recevra le dépôt
    End Sub
#End Region

#Region "Drap&BadeDragDropTapis3"
    Private Sub ListeTapis3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop


        If e.Data.GetDataPresent(GetType(System.String)) Then

            Dim item As Object = e.Data.GetData(GetType(System.String))

            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then

                ' Insert the item in the specified location. 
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

#End Region

#Region "Drap&BadeQueryContinueDragTapis3"

    Private Sub ListeTapis3_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag
        ' End the drag-and-drop operation if 
        ' the user moves off the form and set
        ' the action to cancel so the list item
        ' does not "snap back" to its original location. 
        Dim bnCours As ListBox = CType(sender, ListBox)
        If Not (bnCours Is Nothing) Then
            Dim frmCours As Form = bnCours.FindForm
            If MousePosition.X - screenOffset.X < frmCours.DesktopBounds.Left Or MousePosition.X - screenOffset.X > frmCours.DesktopBounds.Right Or MousePosition.Y - screenOffset.Y < frmCours.DesktopBounds.Top Or MousePosition.Y - screenOffset.Y > frmCours.DesktopBounds.Bottom Then e.Action = DragAction.Cancel
        End If
    End Sub
#End Region


#Region "Drap&BadeMouseDownTapis4"
    Private Sub ListeTapis4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub ' ListeTapis4_MouseUp

    ''' <summary>
    ''' Same drag start and removal as ListeTapis1_MouseMove, for this list.
    ''' </summary>
    Private Sub ListeTapis4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseMove

        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then

            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                ' Creates custom cursors based on the drag-and-drop 
                ' operation the application is in 
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' Something bad happened, user will just see mouse cursor 
                Finally

                    ' Retrieve the client coordinates of the drop location. 
                    screenOffset = SystemInformation.WorkingArea.Location

                    ' Proceed with the drag-and-drop, passing in the list item.                    
                    Dim dropEffect As DragDropEffects = ListeTapis4.DoDragDrop(ListeTapis4.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    ' If the drag operation was a move then remove the item. 
                    If dropEffect = DragDropEffects.Move Then

                        ' Lorsqu'on passe d'un contrôle à l'autre l'ordre d'execution est: MOUSEMOUVE du contrôle de dep puis
                        ' DRAGDROP du contrôle d'arrivée, puis MouseUp puis le dragdrop du reste de l'opération qui ne présente plus d'effet.
                        ' Donc on supprime le drap à la source au premier mouvement de la souris lorsqu'on a changé de contrôle.

                        If intNOtapisEnCoursPendantDrag = 4 Then
                            ' Same shift rule as for mat 1: in this list, a drop above the old
                            ' slot moves the original to index + 1.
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

                        ' Select the previous item in the list as long as the list has an item. 
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis4.SelectedIndex = indexOfItemUnderMouseToDrag - 1

                        ElseIf ListeTapis4.Items.Count > 0 Then

                            'Selects the first item.
                            ListeTapis4.SelectedIndex = 0

                        End If

                    End If

                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()

                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub ' ListeTapis4_MouseMove

#End Region

#Region "Drap&BadeDragOverTapis4"

    Private Sub ListeTapis4_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        ' Allow drops only if the drag source has a DragDropEffect of Move. 
        ' Drops from other drag sources, such as Explorer, are Copy or Link 
        ' and are not allowable operations.  
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' Written into the shared drop index, like mat 1.
        indexOfItemUnderMouseToDrop = ListeTapis4.IndexFromPoint(ListeTapis4.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 4 ' tapis sous la souris, qui recevra le dépôt
    End Sub
#End Region

#Region "Drap&BadeDragDropTapis4"
    Private Sub ListeTapis4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragDrop


        If e.Data.GetDataPresent(GetType(System.String)) Then

            Dim item As Object = e.Data.GetData(GetType(System.String))

            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then

                ' Insert the item in the specified location. 
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis4.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis4.Items.Add(item)
                    RecalcTapisXint()
                End If

            End If
        End If
    End Sub

#End Region

#Region "Drap&BadeQueryContinueDragTapis4"
    Private Sub ListeTapis4_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis4.QueryContinueDrag
        ' End the drag-and-drop operation if 
        ' the user moves off the form and set
        ' the action to cancel so the list item
        ' does not "snap back" to its original location. 
        Dim bnCours As ListBox = CType(sender, ListBox)
        If Not (bnCours Is Nothing) Then
            Dim frmCours As Form = bnCours.FindForm
            If MousePosition.X - screenOffset.X < frmCours.DesktopBounds.Left Or MousePosition.X - screenOffset.X > frmCours.DesktopBounds.Right Or MousePosition.Y - screenOffset.Y < frmCours.DesktopBounds.Top Or MousePosition.Y - screenOffset.Y > frmCours.DesktopBounds.Bottom Then e.Action = DragAction.Cancel
        End If
    End Sub
#End Region


#Region "Drap&BadeMouseDownTapis5"
    Private Sub ListeTapis5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub ' ListeTapis5_MouseUp

    ''' <summary>
    ''' Same drag start and removal as ListeTapis1_MouseMove, for this list.
    ''' </summary>
    Private Sub ListeTapis5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseMove

        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then

            If dragBoxFromMouseDown <> Rectangle.Empty And _
               Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                ' Creates custom cursors based on the drag-and-drop 
                ' operation the application is in 
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                    ' Something bad happened, user will just see mouse cursor 
                Finally

                    ' Retrieve the client coordinates of the drop location. 
                    screenOffset = SystemInformation.WorkingArea.Location

                    ' Proceed with the drag-and-drop, passing in the list item.                    
                    Dim dropEffect As DragDropEffects = ListeTapis5.DoDragDrop(ListeTapis5.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    ' If the drag operation was a move then remove the item. 
                    If dropEffect = DragDropEffects.Move Then

                        ' Lorsqu'on passe d'un contrôle à l'autre l'ordre d'execution est: MOUSEMOUVE du contrôle de dep puis
                        ' DRAGDROP du contrôle d'arrivée, puis MouseUp puis le dragdrop du reste de l'opération qui ne présente plus d'effet.
                        ' Donc on supprime le drap à la source au premier mouvement de la souris lorsqu'on a changé de contrôle.

                        If intNOtapisEnCoursPendantDrag = 5 Then
                            ' Same shift rule as for mat 1: in this list, a drop above the old
                            ' slot moves the original to index + 1.
                            Select Case True
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()

                        ' Select the previous item in the list as long as the list has an item. 
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis5.SelectedIndex = indexOfItemUnderMouseToDrag - 1

                        ElseIf ListeTapis5.Items.Count > 0 Then

                            'Selects the first item.
                            ListeTapis5.SelectedIndex = 0

                        End If

                    End If

                    If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()

                    If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub ' ListeTapis5_MouseMove

#End Region

#Region "Drap&BadeDragOverTapis5"

    Private Sub ListeTapis5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        ' Allow drops only if the drag source has a DragDropEffect of Move. 
        ' Drops from other drag sources, such as Explorer, are Copy or Link 
        ' and are not allowable operations.  
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        ' Written into the shared drop index, like mat 1.
        indexOfItemUnderMouseToDrop = ListeTapis5.IndexFromPoint(ListeTapis5.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 5 ' tapis sous la souris, qui recevra le dépôt
    End Sub
#End Region

#Region "Drap&BadeDragDropTapis5"
    Private Sub ListeTapis5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragDrop


        If e.Data.GetDataPresent(GetType(System.String)) Then

            Dim item As Object = e.Data.GetData(GetType(System.String))

            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then

                ' Insert the item in the specified location. 
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis5.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis5.Items.Add(item)
                    RecalcTapisXint()
                End If

            End If
        End If
    End Sub

#End Region

#Region "Drap&BadeQueryContinueDragTapis5"

    Private Sub ListeTapis5_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis5.QueryContinueDrag
        ' End the drag-and-drop operation if 
        ' the user moves off the form and set
        ' the action to cancel so the list item
        ' does not "snap back" to its original location. 
        Dim bnCours As ListBox = CType(sender, ListBox)
        If Not (bnCours Is Nothing) Then
            Dim frmCours As Form = bnCours.FindForm
            If MousePosition.X - screenOffset.X < frmCours.DesktopBounds.Left Or MousePosition.X - screenOffset.X > frmCours.DesktopBounds.Right Or MousePosition.Y - screenOffset.Y < frmCours.DesktopBounds.Top Or MousePosition.Y - screenOffset.Y > frmCours.DesktopBounds.Bottom Then e.Action = DragAction.Cancel
        End If
    End Sub
#End Region


    Private Sub FormTest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim TpsDeTapis, Indice As Integer
        'On initialise
        ControlLabelTemp = Label1
        ' Normal label colour. A label in this colour can be selected, and Aqua marks the one
        ' waiting to be swapped.
        CoulStrltextTapis = Label1.BackColor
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
        ' Runs before TabTapis1..5 are read below.
        MiseEnPlaceDesSauvegardesSurDisque(Me)

        TpsDeTapis = 0
        ' Totals are summed in minutes and formatted by strTpsShortMinToHm for the label.
        For Indice = 0 To UBound(TabTapis1, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(Indice))
        Next
        Label1.Text = strTapx & "1 = " & strTpsShortMinToHm(TpsDeTapis)
        ListeTapis1.Items.AddRange(TabTapis1)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis2, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(Indice))
        Next
        Label2.Text = strTapx & "2 = " & strTpsShortMinToHm(TpsDeTapis)
        ListeTapis2.Items.AddRange(TabTapis2)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis3, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(Indice))
        Next
        Label3.Text = strTapx & "3 = " & strTpsShortMinToHm(TpsDeTapis)
        ListeTapis3.Items.AddRange(TabTapis3)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis4, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(Indice))
        Next
        Label4.Text = strTapx & "4 = " & strTpsShortMinToHm(TpsDeTapis)
        ListeTapis4.Items.AddRange(TabTapis4)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis5, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(Indice))
        Next
        Label5.Text = strTapx & "5 = " & strTpsShortMinToHm(TpsDeTapis)
        ListeTapis5.Items.AddRange(TabTapis5)
    End Sub

    Private Sub ButtonRéinit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click
        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()
        ListeTapis4.Items.Clear()
        ListeTapis5.Items.Clear()
        ' The first-slot check skips a saved array whose first slot is empty, so an empty mat
        ' shows no blank line.
        If UBound(TabSave1, 1) > -1 AndAlso TabSave1(0) <> vbNullString Then ListeTapis1.Items.AddRange(TabSave1)
        If UBound(TabSave2, 1) > -1 AndAlso TabSave2(0) <> vbNullString Then ListeTapis2.Items.AddRange(TabSave2)
        If UBound(TabSave3, 1) > -1 AndAlso TabSave3(0) <> vbNullString Then ListeTapis3.Items.AddRange(TabSave3)
        If UBound(TabSave4, 1) > -1 AndAlso TabSave4(0) <> vbNullString Then ListeTapis4.Items.AddRange(TabSave4)
        If UBound(TabSave5, 1) > -1 AndAlso TabSave5(0) <> vbNullString Then ListeTapis5.Items.AddRange(TabSave5)
        ' Labels are rebuilt from the saved arrays. TabTapis1..5 are not touched here and follow
        ' the lists at the next RecalcTapisXint.
        Label1.Text = strTapx & "1 = " & strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx & "2 = " & strTempsTotalDeTab(TabSave2)
        Label3.Text = strTapx & "3 = " & strTempsTotalDeTab(TabSave3)
        Label4.Text = strTapx & "4 = " & strTempsTotalDeTab(TabSave4)
        Label5.Text = strTapx & "5 = " & strTempsTotalDeTab(TabSave5)
    End Sub
    Private Sub DéSelectionne()
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1
    End Sub

    Private Sub ButtonRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Two-click swap. The first click marks a label Aqua and remembers it. The second click, on
    ''' any label, passes both label texts to strIntervertitTêtesC1etC2 and restores both colours.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click
        Select Case True
            ' This case is tested first, so while a label is marked the next click always
            ' completes the swap, even on the marked label itself.
            Case ControlLabelTemp.BackColor = Color.Aqua
                strIntervertitTêtesC1etC2(ControlLabelTemp.Text, CType(sender, Label).Text)
                ControlLabelTemp.BackColor = CoulStrltextTapis
                CType(sender, Label).BackColor = CoulStrltextTapis
            ' A label in any colour other than the normal one is ignored.
            Case CType(sender, Label).BackColor = CoulStrltextTapis
                ControlLabelTemp = CType(sender, Label)
                CType(sender, Label).BackColor = Color.Aqua
        End Select

    End Sub


    ''' <summary>
    ''' Rebuilds TabTapis1..5 from the lists, writes each mat total into its label and clears every
    ''' selection. Call it after any change to list contents.
    ''' </summary>
    Private Sub RecalcTapisXint()
        Dim TpsDeTapis, Indice, i As Integer
        'On rafraichit l'affichage
        ListeTapis1.Refresh()
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()
        ListeTapis4.Refresh()
        ListeTapis5.Refresh()

        'On passe en revue la composition de chaque Tapis.
        '1) Tapis1
        'Remet vide le sauvegarde du tapis1
        ReDim TabTapis1(0)
        For i = 0 To ListeTapis1.Items.Count - 1
            ReDim Preserve TabTapis1(i)
            TabTapis1(i) = ListeTapis1.Items.Item(i).ToString

        Next i
        '2) Tapis2
        'Remet vide le sauvegarde du tapis2
        ReDim TabTapis2(0)
        For i = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(i)
            TabTapis2(i) = ListeTapis2.Items.Item(i).ToString

        Next i
        '3) Tapis3
        'Remet vide le sauvegarde du tapis3
        ReDim TabTapis3(0)
        For i = 0 To ListeTapis3.Items.Count - 1
            ReDim Preserve TabTapis3(i)
            TabTapis3(i) = ListeTapis3.Items.Item(i).ToString
        Next i
        '4) Tapis4
        'Remet vide le sauvegarde du tapis4
        ReDim TabTapis4(0)
        For i = 0 To ListeTapis4.Items.Count - 1
            ReDim Preserve TabTapis4(i)
            TabTapis4(i) = ListeTapis4.Items.Item(i).ToString
        Next i
        '5) Tapis5
        'Remet vide le sauvegarde du tapis5
        ReDim TabTapis5(0)
        For i = 0 To ListeTapis5.Items.Count - 1
            ReDim Preserve TabTapis5(i)
            TabTapis5(i) = ListeTapis5.Items.Item(i).ToString


        Next i

        'On met à jour les temps
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis1, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(Indice))
        Next
        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(TpsDeTapis)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis2, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(Indice))
        Next
        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(TpsDeTapis)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis3, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(Indice))
        Next
        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(TpsDeTapis)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis4, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(Indice))
        Next
        Label4.Text = strTapx & Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(TpsDeTapis)
        TpsDeTapis = 0
        For Indice = 0 To UBound(TabTapis5, 1)
            TpsDeTapis = TpsDeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(Indice))
        Next
        Label5.Text = strTapx & Mid(Label5.Text, InStr(Label5.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(TpsDeTapis)
        ' Clearing here also undoes any selection the caller set just before.
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Met_vide_dansTB(TabEnr1de5)
        Met_vide_dansTB(TabEnr2de5)
        Met_vide_dansTB(TabEnr3de5)
        Met_vide_dansTB(TabEnr4de5)
        Met_vide_dansTB(TabEnr5de5)
        ' Array.Copy throws ArgumentException when TabEnrNde5 is shorter than the source, so each
        ' of those arrays must be at least as long as its mat's array.
        Array.Copy(TabTapis1, TabEnr1de5, TabTapis1.Length)
        Array.Copy(TabTapis2, TabEnr2de5, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de5, TabTapis3.Length)
        Array.Copy(TabTapis4, TabEnr4de5, TabTapis4.Length)
        Array.Copy(TabTapis5, TabEnr5de5, TabTapis5.Length)

        Dim ForAffichP3 As Form2
        Dim itab As Integer
        Dim mycrystalreport As ReportDocument
        Dim Ch1, Ch2, Ch3, Ch4, Ch5 As String
        Dim TabCh1, TabCh2, TabCh3, TabCh4, TabCh5 As Integer()
        Dim TextMyRepTitre As TextObject
        Dim VAF1, VAF2 As Integer
        MàJ_nbx_Tapis(Me, 5)

        mycrystalreport = New Rept5BIS
        ForAffichP3 = New Form2
        ' The report object named TextTitre must be a TextObject for this assignment.
        TextMyRepTitre = mycrystalreport.ReportDefinition.ReportObjects.Item("TextTitre")


        TextMyRepTitre.Text = TitreDeLaCompétition

        ' The mat number is read back from the label: the digit sits two characters before "=".
        ' For example, "Mat 3 = ..." has "=" at position 7, so Mid takes position 5, "3". Only a
        ' one-digit number in the "prefix digit = time" layout is read correctly. After a label
        ' swap this is the number shown, not the list's position.
        Ch1 = (Mid$(Label1.Text, InStr(Label1.Text, "=") - 2, 1))
        Ch2 = (Mid$(Label2.Text, InStr(Label2.Text, "=") - 2, 1))
        Ch3 = (Mid$(Label3.Text, InStr(Label3.Text, "=") - 2, 1))
        Ch4 = (Mid$(Label4.Text, InStr(Label4.Text, "=") - 2, 1))
        Ch5 = (Mid$(Label5.Text, InStr(Label5.Text, "=") - 2, 1))
        MetChDansItem(Ch1, 2, mycrystalreport)
        MetChDansItem(Ch2, 3, mycrystalreport)
        MetChDansItem(Ch3, 23, mycrystalreport)
        MetChDansItem(Ch4, 42, mycrystalreport)
        MetChDansItem(Ch5, 55, mycrystalreport)

        ' CShort throws OverflowException for a mat total above 32767 minutes.
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis1))), 38, mycrystalreport)
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis2))), 39, mycrystalreport)
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis3))), 40, mycrystalreport)
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis4))), 53, mycrystalreport)
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis5))), 66, mycrystalreport)


        ' Each array holds five pairs of report item numbers for one mat. Position 2k receives the
        ' head of entry k, and position 2k+1 the part in parentheses.
        TabCh1 = (New Integer() {4, 5, 6, 7, 8, 9, 10, 19, 37, 36})
        TabCh2 = (New Integer() {17, 16, 15, 14, 13, 12, 11, 20, 35, 34})
        TabCh3 = (New Integer() {30, 29, 28, 27, 26, 25, 24, 31, 33, 32})
        TabCh4 = (New Integer() {49, 48, 47, 46, 45, 44, 43, 50, 52, 51})
        TabCh5 = (New Integer() {62, 61, 60, 59, 58, 57, 56, 63, 65, 64})

        ' Only the first five entries of each mat reach the report. For itab = 2, TabCh1(4) = 8
        ' and TabCh1(5) = 9 receive entry 2 of mat 1.
        For itab = 0 To 4
            VAF1 = itab * 2
            VAF2 = itab * 2 + 1
            ' True when entry itab exists, that is itab <= UBound. Rows beyond the mat's entries
            ' get empty strings.
            If UBound(TabTapis1, 1) > itab - 1 Then
                MetChDansItem(strTêteSeule(TabTapis1(itab)), TabCh1(VAF1), mycrystalreport)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(itab)), TabCh1(VAF2), mycrystalreport)
            Else
                MetChDansItem("", TabCh1(VAF1), mycrystalreport)
                MetChDansItem("", TabCh1(VAF2), mycrystalreport)
            End If

            If UBound(TabTapis2, 1) > itab - 1 Then
                MetChDansItem(strTêteSeule(TabTapis2(itab)), TabCh2(VAF1), mycrystalreport)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(itab)), TabCh2(VAF2), mycrystalreport)
            Else
                MetChDansItem("", TabCh2(VAF1), mycrystalreport)
                MetChDansItem("", TabCh2(VAF2), mycrystalreport)
            End If
            If UBound(TabTapis3, 1) > itab - 1 Then
                MetChDansItem(strTêteSeule(TabTapis3(itab)), TabCh3(VAF1), mycrystalreport)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(itab)), TabCh3(VAF2), mycrystalreport)
            Else
                MetChDansItem("", TabCh3(VAF1), mycrystalreport)
                MetChDansItem("", TabCh3(VAF2), mycrystalreport)
            End If
            If UBound(TabTapis4, 1) > itab - 1 Then
                MetChDansItem(strTêteSeule(TabTapis4(itab)), TabCh4(VAF1), mycrystalreport)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis4(itab)), TabCh4(VAF2), mycrystalreport)
            Else
                MetChDansItem("", TabCh4(VAF1), mycrystalreport)
                MetChDansItem("", TabCh4(VAF2), mycrystalreport)
            End If
            If UBound(TabTapis5, 1) > itab - 1 Then
                MetChDansItem(strTêteSeule(TabTapis5(itab)), TabCh5(VAF1), mycrystalreport)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis5(itab)), TabCh5(VAF2), mycrystalreport)
            Else
                MetChDansItem("", TabCh5(VAF1), mycrystalreport)
                MetChDansItem("", TabCh5(VAF2), mycrystalreport)
            End If
        Next

        ForAffichP3.CrystalReportViewer1.ReportSource = mycrystalreport
        ' ShowDialog does not dispose the form on close, hence the explicit Dispose.
        ForAffichP3.ShowDialog()
        ForAffichP3.Dispose()
        mycrystalreport.Close()
        mycrystalreport.Dispose()
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim AffHelp As New FormAide
        ' This form is hidden while the help dialog is open and shown again once it closes.
        ' AffHelp is disposed afterwards because ShowDialog leaves it undisposed.
        Me.Hide()
        AffHelp.ShowDialog()
        Me.Show()
        AffHelp.Dispose()
    End Sub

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
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
