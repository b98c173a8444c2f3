''' <summary>
''' Lets the user share out timed entries among eight lists, one per mat, and then print the result.
''' At load, each list is filled from its TabTapis array, and each label shows "prefix, mat digit, '
''' = ', total". Splitting an entry by double click and both halves of a drag end in
''' RecalcTapisXint, which copies the lists back into TabTapis1 to TabTapis8 and rewrites the
''' totals. A drag runs on fields shared by all eight lists: mouse down passes the drag index and
''' box to ClicSurUnTapis, the source's MouseMove starts DoDragDrop, the target's DragOver records
''' drop index and mat number, its DragDrop inserts a copy, and the source then removes the
''' original. Clicking two labels in turn calls strIntervertitTêtesC1etC2, and the print button
''' copies the arrays into TabEnr1de8 to TabEnr8de8 and fills a Rept8 report item by item.
''' </summary>
Public Class FormRepart8

    ''' <summary>
    ''' Label prefix set by FormTest_Load from Langue ("Tapis " or "Mat "). RecalcTapisXint rebuilds
    ''' every label from it, so it has to be set before any list is edited.
    ''' </summary>
    Private strTapx As String
    'Champs utilisés lors des déplacements tapis à tapis ép gde
    Private indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Drop position in the list under the pointer, written by whichever DragOver ran last. A value
    ''' of -1 means the pointer was below the last row: DragDrop then appends, and a same-list move
    ''' removes the original at its own index.
    ''' </summary>
    Private indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' Area around the mouse-down point. A drag starts only when the pointer leaves it with the
    ''' left button held. MouseUp resets it to Rectangle.Empty, so a plain click never becomes a
    ''' drag.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Origin of the screen working area, taken just before each DoDragDrop. QueryContinueDrag
    ''' subtracts it from the mouse position before comparing that position with the form's
    ''' DesktopBounds.
    ''' </summary>
    Private screenOffset As Point
    ''' <summary>
    ''' Cursors loaded from files at the start of each drag and disposed when DoDragDrop returns. A
    ''' failed load is swallowed and the drag goes on without them.
    ''' </summary>
    Private MyNoDropCursor As Cursor
    Private MyNormalCursor As Cursor
    'Objet Control temp pour transfert entre 2 labels de tapis
    Private Tab1() As String
    ''' <summary>
    ''' Tab1 and this array are handed to ClicSurUnTapis on every mouse down and are not otherwise
    ''' touched in this form.
    ''' </summary>
    Private Tab2() As String
    Private TabTemp() As String
    Private TabTempBIS() As String
    ''' <summary>
    ''' Right-click transfer state, passed with CtrlSourceDeClicDroitOrigine to ClicSurUnTapis on
    ''' each mouse down. It starts False.
    ''' </summary>
    Private TransfertDroitEnCours As Boolean = False
    Private CtrlSourceDeClicDroitOrigine As ListBox
    Private TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' Label picked by the first click of a label swap. It starts as Label1, so Label1_Click always
    ''' has a label whose BackColor it can read, even before any click.
    ''' </summary>
    Private ControlLabelTemp As Label
    ''' <summary>
    ''' Background of an unselected label, captured from Label1 at load. Aqua marks the picked
    ''' label, and Label1_Click puts this colour back on both labels after a swap.
    ''' </summary>
    Private CoulStrltextTapis As Color

    ''' <summary>
    ''' The MouseDown handlers are attached here with AddHandler instead of Handles clauses.
    ''' InitializeComponent has to run first so the eight lists exist. Each handler passes its list
    ''' and its mat number, 1 to 8, to ListeTapisX_MouseDown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
        AddHandler ListeTapis2.MouseDown, AddressOf ListeTapis2_MouseDown
        AddHandler ListeTapis3.MouseDown, AddressOf ListeTapis3_MouseDown
        AddHandler ListeTapis4.MouseDown, AddressOf ListeTapis4_MouseDown
        AddHandler ListeTapis5.MouseDown, AddressOf ListeTapis5_MouseDown
        AddHandler ListeTapis6.MouseDown, AddressOf ListeTapis6_MouseDown
        AddHandler ListeTapis7.MouseDown, AddressOf ListeTapis7_MouseDown
        AddHandler ListeTapis8.MouseDown, AddressOf ListeTapis8_MouseDown
    End Sub

    ''' <summary>
    ''' Splits the selected entry of the first list in two. The entry keeps its place with half the
    ''' time and a "(1) " prefix, and a second entry with the rest and a "(2) " prefix is appended
    ''' at the bottom of the list, not beside the original. Both strings come from the unchanged
    ''' original text through ChangeTempsDansStrCH1avecIntTps, and the prefix goes in front of the
    ''' whole string, so splitting an already split entry stacks prefixes, as in "(1) (1) ".
    ''' </summary>
    Private Sub ListeTapis1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        ' A double click with no entry selected (SelectedIndex -1) changes nothing.
        If ListeTapis1.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis1.Items(ListeTapis1.SelectedIndex)
        ' The time is read from two characters after the first ":". Without a ":", InStr gives 0
        ' and reading starts at the second character. Dividing by 2 gives a Double that is rounded
        ' to even on assignment: 7 gives 4 (from 3.5), 5 gives 2 (from 2.5), 6 gives 3. The second
        ' new entry takes the rest of the time, so the two add up to it.
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ' Written back at the same index, so the first half stays where the original stood.
        ListeTapis1.Items(ListeTapis1.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis1.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        ' Rebuilds the TabTapis arrays and label totals so the new entry reaches printing. It also
        ' leaves no entry selected in any list.
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Splits the selected entry of the second list, as ListeTapis1_DoubleClick does. Example: a
    ''' time of 9 halves to 4.5, which rounds to the even 4, and the appended entry takes 5.
    ''' </summary>
    Private Sub ListeTapis2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        If ListeTapis2.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis2.Items(ListeTapis2.SelectedIndex)
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ListeTapis2.Items(ListeTapis2.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis2.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split for the third list. A time of 11 halves to 5.5, which rounds to the even 6,
    ''' leaving 5 for the appended entry.
    ''' </summary>
    Private Sub ListeTapis3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis3.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        If ListeTapis3.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis3.Items(ListeTapis3.SelectedIndex)
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ListeTapis3.Items(ListeTapis3.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis3.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split for the fourth list. A time of 1 halves to 0.5, which rounds to 0, so the entry
    ''' kept in place gets 0 and the appended one gets 1.
    ''' </summary>
    Private Sub ListeTapis4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis4.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        If ListeTapis4.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis4.Items(ListeTapis4.SelectedIndex)
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ListeTapis4.Items(ListeTapis4.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis4.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split for the fifth list. A time of 13 halves to 6.5, which rounds to 6, and 7 goes to
    ''' the appended entry.
    ''' </summary>
    Private Sub ListeTapis5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis5.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        If ListeTapis5.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis5.Items(ListeTapis5.SelectedIndex)
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ListeTapis5.Items(ListeTapis5.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis5.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split for the sixth list. A time of 15 halves to 7.5, which rounds to 8, and 7 goes to
    ''' the appended entry.
    ''' </summary>
    Private Sub ListeTapis6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis6.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        If ListeTapis6.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis6.Items(ListeTapis6.SelectedIndex)
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ListeTapis6.Items(ListeTapis6.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis6.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split for the seventh list. An even time divides exactly: 20 gives 10 for the entry
    ''' kept in place and 10 for the appended one.
    ''' </summary>
    Private Sub ListeTapis7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis7.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        If ListeTapis7.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis7.Items(ListeTapis7.SelectedIndex)
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ListeTapis7.Items(ListeTapis7.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis7.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Same split for the eighth list. A time of 3 halves to 1.5, which rounds to the even 2,
    ''' leaving 1 for the appended entry.
    ''' </summary>
    Private Sub ListeTapis8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeTapis8.DoubleClick
        Dim intTempsPris As Integer
        Dim strTempsEnleve As String
        Dim chaine As String
        If ListeTapis8.SelectedIndex = -1 Then Exit Sub
        chaine = ListeTapis8.Items(ListeTapis8.SelectedIndex)
        intTempsPris = strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) / 2
        'Enleve temps de l'item double cliqué
        strTempsEnleve = ChangeTempsDansStrCH1avecIntTps(chaine, intTempsPris)
        ListeTapis8.Items(ListeTapis8.SelectedIndex) = "(1) " & strTempsEnleve
        'Ajout 2ème item
        ListeTapis8.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(chaine, strRetourneTpsDeChEnIntMinutes(Mid(chaine, InStr(chaine, ":") + 2, Len(chaine))) - intTempsPris))
        RecalcTapisXint()
    End Sub

    ''' <summary>
    ''' Clears the drag box so that moves after the button is released start no drag until the next
    ''' mouse down.
    ''' </summary>
    Private Sub ListeTapis1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Starts the drag of the entry at indexOfItemUnderMouseToDrag. After DoDragDrop returns with
    ''' Move, removes the original from this list. DoDragDrop blocks until the drop or the cancel,
    ''' so by the time it returns, the target's DragDrop has already inserted the copy and the
    ''' target's DragOver has set intNOtapisEnCoursPendantDrag and indexOfItemUnderMouseToDrop.
    ''' Items(indexOfItemUnderMouseToDrag) needs that index, kept since mouse down, to lie within
    ''' this list.
    ''' </summary>
    Private Sub ListeTapis1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        ' Bitwise test: it passes whenever the left button is among the buttons held, whatever
        ' other buttons are pressed too.
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            ' Rectangle.Empty means no mouse down is pending, because MouseUp cleared it. While
            ' the pointer stays inside the box no drag starts, so small movements during a click
            ' are ignored. And does not short-circuit, so both sides are evaluated.
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                ' The cursor files are loaded by relative name. If either load throws, the empty
                ' Catch swallows it and Finally still runs the whole drag, so a missing file does
                ' not stop dragging.
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    ' Offers the entry itself as data, with Copy, Move, Link and Scroll allowed.
                    ' The DragOver handlers of these lists turn this into Move for string data or
                    ' None otherwise, so a drop on one of these lists returns Move, and a cancel
                    ' returns None.
                    Dim dropEffect As DragDropEffects = _
                        ListeTapis1.DoDragDrop(ListeTapis1.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        '**Quel est le tapis recepteur
                        If intNOtapisEnCoursPendantDrag = 1 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            ' Select Case True runs the first Case whose expression is True. In a
                            ' same-list move, if the copy went in at or after the original, or was
                            ' appended (drop index -1), the original keeps its index. If the copy
                            ' went in before it, the insertion pushed the original down one place.
                            ' Example: dragging index 4 onto index 1 inserts the copy at 1, the
                            ' original moves to 5, and RemoveAt(5) deletes it.
                            Select Case CaseAucoche
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' Dropped on another list: this list gained nothing, so the original
                            ' is still at its drag index.
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        ' Second rebuild of the move; DragDrop ran the first one right after
                        ' inserting. This one runs without the original, so the arrays and totals
                        ' show the finished move.
                        RecalcTapisXint()

                        ' Selects the entry just above the removed slot. Removing index 3 selects
                        ' index 2. Removing index 0 selects the new first entry, or nothing if the
                        ' list is now empty.
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis1.Items.Count > 0 Then
                                ListeTapis1.SelectedIndex = 0
                            End If
                        End If
                    End If
                    ' Reached on every path through Finally, moved or not, so the cursors of each
                    ' drag are released.
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If
                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    ' A move has already recalculated above, before its selection; any other ended
                    ' drag, a cancelled one included, recalculates here.
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
     
    ''' <summary>
    ''' Runs on the list under the pointer during any drag, including one started in another list.
    ''' Besides choosing the effect, it records the drop index and this list's mat number, which the
    ''' source's MouseMove reads after DoDragDrop returns. The last list hovered before the drop is
    ''' the one recorded.
    ''' </summary>
    Private Sub ListeTapis1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        ' Non-string data is refused with None and leaves the recorded drop index and mat number
        ' as they were.
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        ' Only Move is ever chosen here; Copy, Link and Scroll, though allowed by DoDragDrop,
        ' never become the effect.
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        ' DragEventArgs gives screen coordinates, so they are converted to client coordinates
        ' first. Below the last row, IndexFromPoint returns -1 (ListBox.NoMatches).
        indexOfItemUnderMouseToDrop = ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Puts the dropped string into this list at the recorded drop index, or appends it when that
    ''' index is -1, then rebuilds arrays and totals. It only adds a copy: the source list removes
    ''' its original afterwards, in its own MouseMove.
    ''' </summary>
    Private Sub ListeTapis1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
            ' DragOver sets only Move or None, so in practice this test passes for moves.
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ' Insert pushes the entry at that index, and those after it, down one place.
                    ' This is the shift the source's Select Case allows for in a same-list move.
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
    ''' Raised on the source list over and over during its drag. It cancels the drag as soon as the
    ''' pointer leaves the form's desktop bounds, so nothing can be dropped outside this form.
    ''' </summary>
    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            ' Control.MousePosition is in screen coordinates and DesktopBounds in desktop
            ' coordinates, which are offset by the working-area origin. Example: with the working
            ' area starting at (0, 40), a pointer at screen Y 100 counts as desktop Y 60 when
            ' compared with Top and Bottom.
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then

                ' A cancelled drag makes DoDragDrop return None, so the source's MouseMove removes
                ' nothing and only recalculates.
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same reset as for the first list: after release, the second list starts no drag until its
    ''' next mouse down.
    ''' </summary>
    Private Sub ListeTapis2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Drag handler of the second list, same sequence as ListeTapis1_MouseMove. Its own mat number
    ''' is 2, the value the second list's DragOver writes to intNOtapisEnCoursPendantDrag.
    ''' </summary>
    Private Sub ListeTapis2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                          ListeTapis2.DoDragDrop(ListeTapis2.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        '**Quel est le tapis recepteur
                        If intNOtapisEnCoursPendantDrag = 2 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            ' Example in the second list: dragging index 0 and dropping below the
                            ' last row (-1) appends the copy and removes index 0, so the entry
                            ' moves to the end.
                            Select Case CaseAucoche
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' Dropped on another list: only the removal happens here, since the
                            ' insertion was done by that list's DragDrop.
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
                    If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records 2 as the receiving mat, so the second list's MouseMove treats a drop here as a
    ''' reorder within its own list.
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
    ''' Example: dropping on the third row (index 2) of the second list inserts the entry there and
    ''' moves the former third row to index 3.
    ''' </summary>
    Private Sub ListeTapis2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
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
    ''' Cancels the second list's drag when the pointer crosses an edge of the form. The tests are
    ''' strict (&lt; Left, &gt; Right, &lt; Top, &gt; Bottom), so a pointer exactly on an edge keeps
    ''' the drag going.
    ''' </summary>
    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then

                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Drag handler of the third list, compared with mat number 3.
    ''' Items(indexOfItemUnderMouseToDrag) needs the index kept since mouse down to lie within this
    ''' list.
    ''' </summary>
    Private Sub ListeTapis3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                          ListeTapis3.DoDragDrop(ListeTapis3.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        '**Quel est le tapis recepteur
                        If intNOtapisEnCoursPendantDrag = 3 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            Select Case CaseAucoche
                                ' Dropping an entry on its own row leaves the list as it was. The
                                ' copy goes in at that index, the original moves down one, and
                                ' RemoveAt on the drag index takes out the copy, which has the
                                ' same text.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' Example: dragging index 2 of the third list onto the fifth list
                            ' removes index 2 here, after the fifth list's DragDrop has inserted
                            ' it there.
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

    ''' <summary>
    ''' DragOver of the third list. It fires again with each movement, so the drop index always
    ''' reflects the last position over this list.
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
    ''' Third list: the entry is appended with Add when the drop was below the last row (-1).
    ''' </summary>
    Private Sub ListeTapis3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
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
    ''' Third list's check. It can only cancel, never drop, and leaving the form ends the drag with
    ''' None.
    ''' </summary>
    Private Sub ListeTapis3_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Drag handler of the fourth list. intNOtapisEnCoursPendantDrag holds whichever list's
    ''' DragOver ran last, so dropping back on this list after hovering another still reads 4.
    ''' </summary>
    Private Sub ListeTapis4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                          ListeTapis4.DoDragDrop(ListeTapis4.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 4 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            Select Case CaseAucoche
                                ' Dropping one row below the original leaves the order unchanged.
                                ' In [a, b, c, D, e], dragging index 3 to index 4 inserts D at 4,
                                ' and RemoveAt(3) restores [a, b, c, D, e]. To move D past e, the
                                ' drop has to be at index 5.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        ' After moving the fourth list's entry at index 0 away, index 0 is
                        ' selected again if any entry remains.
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
    ''' Fourth list: data offered as anything but a string gets None, so only list entries can land
    ''' here.
    ''' </summary>
    Private Sub ListeTapis4_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = ListeTapis4.IndexFromPoint(ListeTapis4.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 4 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Fourth list: the index used is the one its DragOver recorded, not one computed from e.X and
    ''' e.Y here.
    ''' </summary>
    Private Sub ListeTapis4_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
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
    ''' The fourth list's drag is checked the same way on every poll, with the screenOffset taken
    ''' when that drag began.
    ''' </summary>
    Private Sub ListeTapis4_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis4.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then

                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis5_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Drag handler of the fifth list, compared with mat number 5.
    ''' </summary>
    Private Sub ListeTapis5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                          ListeTapis5.DoDragDrop(ListeTapis5.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 5 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            Select Case CaseAucoche
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ' Example: dragging index 3 to index 0 inserts the copy at 0,
                                    ' the original moves to 4, and RemoveAt(4) deletes it.
                                    ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis5.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        ' A same-list move in the fifth list runs RecalcTapisXint twice: once in
                        ' DragDrop, with both the copy and the original present, and once here,
                        ' with only the final list.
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
    ''' Fifth list: a drag that started in another list lands here as Move, which tells that source
    ''' list to remove its entry.
    ''' </summary>
    Private Sub ListeTapis5_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = ListeTapis5.IndexFromPoint(ListeTapis5.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 5 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Fifth list: the rebuild here happens before the source removes its original, so the arrays
    ''' briefly hold both until the source recalculates.
    ''' </summary>
    Private Sub ListeTapis5_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ListeTapis5.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis5.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fifth list: outside the form, DragAction.Cancel ends the drag, and DoDragDrop in the fifth
    ''' list's MouseMove returns None.
    ''' </summary>
    Private Sub ListeTapis5_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis5.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then

                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis6_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis6.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Drag handler of the sixth list. screenOffset is read again before each DoDragDrop, so a
    ''' change of working area between drags is taken into account.
    ''' </summary>
    Private Sub ListeTapis6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis6.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                          ListeTapis6.DoDragDrop(ListeTapis6.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)

                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 6 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            Select Case CaseAucoche
                                ' Example: in [a, b, c, d], dragging index 0 onto index 3 inserts
                                ' a copy at 3 and removes index 0, giving [b, c, a, d]. A downward
                                ' move lands just above the row that was under the pointer.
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
    ''' Sixth list. Example: a pointer over the second row gives drop index 1, and a pointer below
    ''' the last row gives -1.
    ''' </summary>
    Private Sub ListeTapis6_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis6.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = ListeTapis6.IndexFromPoint(ListeTapis6.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 6 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Sixth list: the inserted entry is the string taken from the drag data, the same text the
    ''' source list held.
    ''' </summary>
    Private Sub ListeTapis6_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis6.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ListeTapis6.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis6.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sixth list: any of the four edge tests alone is enough to cancel.
    ''' </summary>
    Private Sub ListeTapis6_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis6.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis7_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis7.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Drag handler of the seventh list, compared with mat number 7. Its cursors are created and
    ''' disposed within each drag.
    ''' </summary>
    Private Sub ListeTapis7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis7.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                          ListeTapis7.DoDragDrop(ListeTapis7.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 7 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            Select Case CaseAucoche
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis7.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' Drop above the original in the seventh list: the insertion
                                ' pushed the original one place down, hence the + 1.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis7.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis7.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis7.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis7.Items.Count > 0 Then
                                ListeTapis7.SelectedIndex = 0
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
    ''' Seventh list: records 7 as the receiving mat.
    ''' </summary>
    Private Sub ListeTapis7_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis7.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = ListeTapis7.IndexFromPoint(ListeTapis7.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 7 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Seventh list: with the drop index at -1, the entry goes to the end.
    ''' </summary>
    Private Sub ListeTapis7_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis7.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ListeTapis7.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis7.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The seventh list's drag is cancelled once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis7_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis7.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then

                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis8.MouseUp
        'Libère la zone du rectangle
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    ''' <summary>
    ''' Drag handler of the eighth list, compared with mat number 8.
    ''' </summary>
    Private Sub ListeTapis8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis8.MouseMove
        Const LeftEtMiddle As MouseButtons = MouseButtons.Left
        If (e.Button And LeftEtMiddle) = LeftEtMiddle Then
            If dragBoxFromMouseDown <> Rectangle.Empty And _
              Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = _
                          ListeTapis8.DoDragDrop(ListeTapis8.Items(indexOfItemUnderMouseToDrag), DragDropEffects.Copy Or DragDropEffects.Move Or DragDropEffects.Link Or DragDropEffects.Scroll)
                    '**On se trouve ici une fois le déplacement fini
                    If dropEffect = DragDropEffects.Move Then
                        If intNOtapisEnCoursPendantDrag = 8 Then
                            'Controle
                            Dim CaseAucoche As Boolean = True
                            Select Case CaseAucoche
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis8.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' Drop above the original in the eighth list: the original now
                                ' sits at the drag index + 1.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis8.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ListeTapis8.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        RecalcTapisXint()
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis8.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis8.Items.Count > 0 Then
                                ListeTapis8.SelectedIndex = 0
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
    ''' Eighth list: records 8 as the receiving mat.
    ''' </summary>
    Private Sub ListeTapis8_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis8.DragOver
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        indexOfItemUnderMouseToDrop = ListeTapis8.IndexFromPoint(ListeTapis8.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 8 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    ''' <summary>
    ''' Eighth list: inserts or appends, then rebuilds arrays and totals.
    ''' </summary>
    Private Sub ListeTapis8_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis8.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim item As Object = e.Data.GetData(GetType(String))
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                If indexOfItemUnderMouseToDrop <> -1 Then
                    ListeTapis8.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ListeTapis8.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The eighth list's drag is cancelled once the pointer leaves the form.
    ''' </summary>
    Private Sub ListeTapis8_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis8.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim parentForm As Form = lb.FindForm()
            If Control.MousePosition.X - screenOffset.X < _
                parentForm.DesktopBounds.Left Or _
                Control.MousePosition.X - screenOffset.X > _
                parentForm.DesktopBounds.Right Or _
                 Control.MousePosition.Y - screenOffset.Y < _
                parentForm.DesktopBounds.Top Or _
                 Control.MousePosition.Y - screenOffset.Y > _
                parentForm.DesktopBounds.Bottom Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the button texts and the label prefix from Langue and calls
    ''' MiseEnPlaceDesSauvegardesSurDisque. Then, for each mat, it sums TabTapisN through
    ''' strRetourneTpsDeTableauChEnIntMinutes, writes the label, and loads the entries into
    ''' ListeTapisN. Each label must keep its one-digit mat number two characters before the "=",
    ''' because RecalcTapisXint and ButtonOK_Click read it back from there.
    ''' </summary>
    Private Sub FormTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cpt As Integer
        Dim CpttTps As Integer
        ControlLabelTemp = Label1 'Label sélectionne par défaut
        CoulStrltextTapis = Label1.BackColor 'Cpmmence par label une
        ' Only "FR" gives French texts. Any other value of Langue gives English ones.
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

        'Remplit tapis onglet1 avec chaines dans Tabtapis1
        CpttTps = 0
        ' The UBound of an empty array is -1, so such a mat adds nothing and its label shows the
        ' formatting of 0.
        For Cpt = 0 To UBound(TabTapis1)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(Cpt))
        Next

        ' Example with the French prefix: "Tapis 1 = " followed by the total. The "=" is at
        ' position 9, and the digit "1" at position 7, two places before it.
        Label1.Text = strTapx & "1 = " & strTpsShortMinToHm(CpttTps)
        ' The list gets the strings of TabTapis1, so list and array agree until the next edit.
        ListeTapis1.Items.AddRange(TabTapis1)
        'remplis aussi l'autre colonne
        'remplit tapis onglet1 avec chaines dans Tabtapis2
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis2)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(Cpt))
        Next

        Label2.Text = strTapx & "2 = " & strTpsShortMinToHm(CpttTps)
        ListeTapis2.Items.AddRange(TabTapis2)

        'remplit tapis onglet1 avec chaines dans Tabtapis3
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis3)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(Cpt))
        Next

        Label3.Text = strTapx & "3 = " & strTpsShortMinToHm(CpttTps)
        ListeTapis3.Items.AddRange(TabTapis3)

        'remplit tapis onglet1 avec chaines dans Tabtapis4
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis4)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(Cpt))
        Next

        Label4.Text = strTapx & "4 = " & strTpsShortMinToHm(CpttTps)
        ListeTapis4.Items.AddRange(TabTapis4)

        'remplit tapis onglet1 avec chaines dans Tabtapis5
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis5)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(Cpt))
        Next

        Label5.Text = strTapx & "5 = " & strTpsShortMinToHm(CpttTps)
        ListeTapis5.Items.AddRange(TabTapis5)

        'remplit tapis onglet1 avec chaines dans Tabtapis6
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis6)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis6(Cpt))
        Next

        Label6.Text = strTapx & "6 = " & strTpsShortMinToHm(CpttTps)
        ListeTapis6.Items.AddRange(TabTapis6)

        'remplit tapis onglet7 avec chaines dans Tabtapis7
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis7)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis7(Cpt))
        Next

        Label7.Text = strTapx & "7 = " & strTpsShortMinToHm(CpttTps)
        ListeTapis7.Items.AddRange(TabTapis7)

        'remplit tapis onglet8 avec chaines dans Tabtapis8
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis8)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis8(Cpt))
        Next

        ' With the English prefix this label reads "Mat 8 = " followed by the total. The "=" is at
        ' position 7, and the digit at 5, still two places before it.
        Label8.Text = strTapx & "8 = " & strTpsShortMinToHm(CpttTps)
        ListeTapis8.Items.AddRange(TabTapis8)

    End Sub

    ''' <summary>
    ''' Refills all eight lists from TabSave1 to TabSave8 and writes each label from
    ''' strTempsTotalDeTab. It does not call RecalcTapisXint, so TabTapis1 to TabTapis8 stay as they
    ''' were until the next call to it.
    ''' </summary>
    Private Sub ButtonRéinit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click
        ' The lists are cleared first, so the saved entries replace the current ones instead of
        ' adding to them.
        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()
        ListeTapis4.Items.Clear()
        ListeTapis5.Items.Clear()
        ListeTapis6.Items.Clear()
        ListeTapis7.Items.Clear()
        ListeTapis8.Items.Clear()

        'remplit tapis onglet1 avec chaines dans Tabtapis1
        ' An empty mat is saved as one slot holding Nothing: it is skipped, as an empty array is.
        If UBound(TabSave1) >= 0 AndAlso TabSave1(0) <> Nothing Then
            ListeTapis1.Items.AddRange(TabSave1)
        End If

        'remplis aussi l'autre colonne
        'remplit tapis onglet1 avec chaines dans Tabtapis2
        If UBound(TabSave2) >= 0 AndAlso TabSave2(0) <> Nothing Then
            ListeTapis2.Items.AddRange(TabSave2)
        End If

        'remplit tapis onglet1 avec chaines dans Tabtapis3
        If UBound(TabSave3) >= 0 AndAlso TabSave3(0) <> Nothing Then
            ListeTapis3.Items.AddRange(TabSave3)
        End If

        'remplit tapis onglet1 avec chaines dans Tabtapis4
        If UBound(TabSave4) >= 0 AndAlso TabSave4(0) <> Nothing Then
            ListeTapis4.Items.AddRange(TabSave4)
        End If

        'remplit tapis onglet1 avec chaines dans Tabtapis5
        If UBound(TabSave5) >= 0 AndAlso TabSave5(0) <> Nothing Then
            ListeTapis5.Items.AddRange(TabSave5)
        End If

        'remplit tapis onglet1 avec chaines dans Tabtapis6
        If UBound(TabSave6) >= 0 AndAlso TabSave6(0) <> Nothing Then
            ListeTapis6.Items.AddRange(TabSave6)
        End If


        'remplit tapis onglet7 avec chaines dans Tabtapis7
        If UBound(TabSave7) >= 0 AndAlso TabSave7(0) <> Nothing Then
            ListeTapis7.Items.AddRange(TabSave7)
        End If

        'remplit tapis onglet8 avec chaines dans Tabtapis8
        If UBound(TabSave8) >= 0 AndAlso TabSave8(0) <> Nothing Then
            ListeTapis8.Items.AddRange(TabSave8)
        End If
        ' The mat numbers are written as the fixed digits 1 to 8, whatever digit each label showed
        ' before.
        Label1.Text = strTapx & "1 = " & strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx & "2 = " & strTempsTotalDeTab(TabSave2)
        Label3.Text = strTapx & "3 = " & strTempsTotalDeTab(TabSave3)
        Label4.Text = strTapx & "4 = " & strTempsTotalDeTab(TabSave4)
        Label5.Text = strTapx & "5 = " & strTempsTotalDeTab(TabSave5)
        Label6.Text = strTapx & "6 = " & strTempsTotalDeTab(TabSave6)
        Label7.Text = strTapx & "7 = " & strTempsTotalDeTab(TabSave7)
        Label8.Text = strTapx & "8 = " & strTempsTotalDeTab(TabSave8)

    End Sub

    Private Sub DéSelectionne()
    End Sub

    Private Sub ButtonRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles clicks on all eight labels as a two-click swap. A first click on a label with the
    ''' normal background highlights it in Aqua and remembers it. The next click on any label calls
    ''' strIntervertitTêtesC1etC2 with the remembered label's text and the clicked label's text,
    ''' then gives both labels the normal colour again. Clicking the highlighted label a second time
    ''' passes its own text as both arguments and removes the highlight.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click, Label6.Click, Label7.Click, Label8.Click
        Select Case True
            ' Select Case True takes the first matching branch, so while a label is highlighted,
            ' every label click goes to the swap, whatever the clicked label's colour.
            Case ControlLabelTemp.BackColor = Color.Aqua  'Il y a echanges s'il y a Control temp alors 
                strIntervertitTêtesC1etC2(ControlLabelTemp.Text, DirectCast(sender, Label).Text)
                ControlLabelTemp.BackColor = CoulStrltextTapis
                DirectCast(sender, Label).BackColor = CoulStrltextTapis
            ' Reached only when no label is highlighted. A label whose colour is neither Aqua nor
            ' the normal colour matches no branch, and the click does nothing.
            Case DirectCast(sender, Label).BackColor = CoulStrltextTapis
                ControlLabelTemp = sender
                DirectCast(sender, Label).BackColor = Color.Aqua
        End Select
    End Sub

    ''' <summary>
    ''' Brings the TabTapis arrays and label totals in line with the lists. It repaints the eight
    ''' lists, copies each list's entries as strings into TabTapis1 to TabTapis8, sums each array
    ''' into its label while keeping the mat digit the label already shows, and clears all
    ''' selections. It is the last step of a split and of both halves of a drag.
    ''' </summary>
    Private Sub RecalcTapisXint()
        ListeTapis1.Refresh()
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()
        ListeTapis4.Refresh()
        ListeTapis5.Refresh()
        ListeTapis6.Refresh()
        ListeTapis7.Refresh()
        ListeTapis8.Refresh()

        Dim Cpt As Integer
        Dim CpttTps As Integer
        ' ReDim without Preserve resets the array to one empty slot, and the loop then grows it by
        ' one slot per entry. An empty list therefore leaves a one-slot array holding Nothing, not
        ' an empty array, and the sum below still passes that slot to
        ' strRetourneTpsDeTableauChEnIntMinutes.
        ReDim TabTapis1(0)
        For Cpt = 0 To ListeTapis1.Items.Count - 1
            ReDim Preserve TabTapis1(Cpt)
            TabTapis1(Cpt) = ListeTapis1.Items(Cpt).ToString
        Next

        ' Example: a list of three entries leaves TabTapis2 with indices 0 to 2. Each ReDim
        ' Preserve keeps the slots already filled.
        ReDim TabTapis2(0)
        For Cpt = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(Cpt)
            TabTapis2(Cpt) = ListeTapis2.Items(Cpt).ToString
        Next

        ReDim TabTapis3(0)
        For Cpt = 0 To ListeTapis3.Items.Count - 1
            ReDim Preserve TabTapis3(Cpt)
            TabTapis3(Cpt) = ListeTapis3.Items(Cpt).ToString
        Next

        ReDim TabTapis4(0)
        For Cpt = 0 To ListeTapis4.Items.Count - 1
            ReDim Preserve TabTapis4(Cpt)
            TabTapis4(Cpt) = ListeTapis4.Items(Cpt).ToString
        Next

        ReDim TabTapis5(0)
        For Cpt = 0 To ListeTapis5.Items.Count - 1
            ReDim Preserve TabTapis5(Cpt)
            TabTapis5(Cpt) = ListeTapis5.Items(Cpt).ToString
        Next

        ReDim TabTapis6(0)
        For Cpt = 0 To ListeTapis6.Items.Count - 1
            ReDim Preserve TabTapis6(Cpt)
            TabTapis6(Cpt) = ListeTapis6.Items(Cpt).ToString
        Next

        ReDim TabTapis7(0)
        For Cpt = 0 To ListeTapis7.Items.Count - 1
            ReDim Preserve TabTapis7(Cpt)
            TabTapis7(Cpt) = ListeTapis7.Items(Cpt).ToString
        Next

        ReDim TabTapis8(0)
        For Cpt = 0 To ListeTapis8.Items.Count - 1
            ReDim Preserve TabTapis8(Cpt)
            TabTapis8(Cpt) = ListeTapis8.Items(Cpt).ToString
        Next

        'recalcul chaque case de chaque tableau puis les met dans respective case label
        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis1)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(Cpt))
        Next
        ' Mid(text, InStr(text, "=") - 2, 1) takes the one character two places before the first
        ' "=", which is the mat digit. From "Tapis 4 = ..." it gets "4", and the label becomes the
        ' prefix, "4", " = " and the new total. This needs every label to hold a "=" with a
        ' one-digit number two characters before it.
        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)

        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis2)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(Cpt))
        Next
        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)

        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis3)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(Cpt))
        Next
        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)

        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis4)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(Cpt))
        Next
        Label4.Text = strTapx & Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)

        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis5)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(Cpt))
        Next
        Label5.Text = strTapx & Mid(Label5.Text, InStr(Label5.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)

        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis6)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis6(Cpt))
        Next
        Label6.Text = strTapx & Mid(Label6.Text, InStr(Label6.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)

        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis7)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis7(Cpt))
        Next
        Label7.Text = strTapx & Mid(Label7.Text, InStr(Label7.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)

        CpttTps = 0
        For Cpt = 0 To UBound(TabTapis8)
            CpttTps = CpttTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis8(Cpt))
        Next
        ' Example: if the entries of the eighth list return 30 and 45, CpttTps is 75 before
        ' strTpsShortMinToHm formats it.
        Label8.Text = strTapx & Mid(Label8.Text, InStr(Label8.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(CpttTps)
        ' Every call ends with no item selected in any list, so a selection must be set after
        ' it.
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1
        ListeTapis6.SelectedIndex = -1
        ListeTapis7.SelectedIndex = -1
        ListeTapis8.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Saves the current TabTapis arrays into TabEnr1de8 to TabEnr8de8, calls MàJ_nbx_Tapis with 8,
    ''' and builds a Rept8 report. The report gets the title, each mat's digit from its label, each
    ''' mat's total from intSommeDeCeTap, and, for each mat's first five entries, a head and a
    ''' bracketed tail. It is then shown modally in Form2.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Met_vide_dansTB runs on each TabEnrNde8 before the copy below, which writes only the
        ' first Length slots.
        Met_vide_dansTB(TabEnr1de8)
        Met_vide_dansTB(TabEnr2de8)
        Met_vide_dansTB(TabEnr3de8)
        Met_vide_dansTB(TabEnr4de8)
        Met_vide_dansTB(TabEnr5de8)
        Met_vide_dansTB(TabEnr6de8)
        Met_vide_dansTB(TabEnr7de8)
        Met_vide_dansTB(TabEnr8de8)


        'Empile sauvegarde
        Array.Copy(TabTapis1, TabEnr1de8, TabTapis1.Length)
        Array.Copy(TabTapis2, TabEnr2de8, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de8, TabTapis3.Length)
        Array.Copy(TabTapis4, TabEnr4de8, TabTapis4.Length)
        Array.Copy(TabTapis5, TabEnr5de8, TabTapis5.Length)
        Array.Copy(TabTapis6, TabEnr6de8, TabTapis6.Length)
        Array.Copy(TabTapis7, TabEnr7de8, TabTapis7.Length)
        Array.Copy(TabTapis8, TabEnr8de8, TabTapis8.Length)

        Dim cpt As Integer
        MàJ_nbx_Tapis(Me, 8)
        'IMPRESSION
        Dim TapisRept1 As CrystalDecisions.CrystalReports.Engine.ReportDocument = New Rept8
        Dim fiche1 As New Form2
        Dim titre As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim intTpsTap1 As String
        Dim intTpsTap2 As String
        Dim intTpsTap3 As String
        Dim intTpsTap4 As String
        Dim intTpsTap5 As String
        Dim intTpsTap6 As String
        Dim intTpsTap7 As String
        Dim intTpsTap8 As String
        ' The report's text object named TextTitre receives the competition title.
        titre = TapisRept1.ReportDefinition.ReportObjects.Item("TextTitre")
        titre.Text = TitreDeLaCompétition

        ' Same extraction as in RecalcTapisXint: the one-character mat digit two places before
        ' "=", kept as a String.
        intTpsTap1 = Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1)
        intTpsTap2 = Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1)
        intTpsTap3 = Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1)
        intTpsTap4 = Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1)
        intTpsTap5 = Mid(Label5.Text, InStr(Label5.Text, "=") - 2, 1)
        intTpsTap6 = Mid(Label6.Text, InStr(Label6.Text, "=") - 2, 1)
        intTpsTap7 = Mid(Label7.Text, InStr(Label7.Text, "=") - 2, 1)
        intTpsTap8 = Mid(Label8.Text, InStr(Label8.Text, "=") - 2, 1)


        ' Each mat's digit goes to a fixed report item number, paired by position: the first mat
        ' to item 2, the eighth to item 105.
        MetChDansItem(intTpsTap1, 2, TapisRept1)
        MetChDansItem(intTpsTap2, 3, TapisRept1)
        MetChDansItem(intTpsTap3, 23, TapisRept1)
        MetChDansItem(intTpsTap4, 42, TapisRept1)
        MetChDansItem(intTpsTap5, 55, TapisRept1)
        MetChDansItem(intTpsTap6, 68, TapisRept1)
        MetChDansItem(intTpsTap7, 92, TapisRept1)
        MetChDansItem(intTpsTap8, 105, TapisRept1)

        ' Totals are computed again from the arrays with intSommeDeCeTap, not read back from the
        ' labels. They go to a second fixed list of item numbers, in the same mat order.
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis1)), 38, TapisRept1)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis2)), 39, TapisRept1)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis3)), 40, TapisRept1)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis4)), 53, TapisRept1)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis5)), 66, TapisRept1)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis6)), 78, TapisRept1)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis7)), 91, TapisRept1)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis8)), 104, TapisRept1)
        Dim NoLabe() As Integer
        Dim NoLabe1() As Integer
        Dim NoLabe2() As Integer
        Dim NoLabe3() As Integer
        Dim NoLabe4() As Integer
        Dim NoLabe5() As Integer
        Dim NoLabe6() As Integer
        Dim NoLabe7() As Integer

        ' Ten report item numbers per mat, from NoLabe for the first mat to NoLabe7 for the
        ' eighth. Even positions take an entry's head and odd positions its bracketed tail, so
        ' five entries fit per mat.
        NoLabe = {4, 5, 6, 7, 8, 9, 10, 19, 37, 36}
        NoLabe1 = {17, 16, 15, 14, 13, 12, 11, 20, 35, 32}
        NoLabe2 = {30, 29, 28, 27, 26, 25, 24, 31, 33, 34}
        NoLabe3 = {75, 74, 73, 72, 71, 70, 69, 76, 77, 79}
        NoLabe4 = {62, 61, 60, 59, 58, 57, 56, 63, 65, 64}
        NoLabe5 = {49, 48, 47, 46, 45, 44, 43, 50, 52, 51}
        NoLabe6 = {87, 86, 85, 84, 83, 82, 81, 88, 90, 89}
        NoLabe7 = {100, 99, 98, 97, 96, 95, 94, 101, 103, 102}

        ' Only entries 0 to 4 are written. Entries after the fifth in a mat do not reach the
        ' report.
        For cpt = 0 To 4 '4 = maxi tjrs regarde le tableau le + long 

            'Écrit les tapis 
            Dim bbx As Integer = cpt * 2
            ' Entry cpt uses slots 2*cpt and 2*cpt + 1; entry 2 goes to positions 4 and 5. The
            ' tests UBound(...) > cpt - 1 below mean cpt <= UBound. With three entries (UBound 2),
            ' cpt 0 to 2 are written and cpt 3 and 4 get empty strings.
            Dim bby As Integer = cpt * 2 + 1

            'Ajout tapis1
            If UBound(TabTapis1) > cpt - 1 Then
                'Tapis1
                MetChDansItem(strTêteSeule(TabTapis1(cpt)), NoLabe(bbx), TapisRept1)
                ' After RecalcTapisXint, an empty mat's array still has one slot holding Nothing.
                ' At cpt 0 this branch therefore runs and passes that slot to strTêteSeule and
                ' strQueueSeuleEntreParenthèses.
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(cpt)), NoLabe(bby), TapisRept1)
            Else
                'Tapis1 vides
                MetChDansItem("", NoLabe(bbx), TapisRept1)
                MetChDansItem("", NoLabe(bby), TapisRept1)
            End If
            'Tapis2
            If UBound(TabTapis2) > cpt - 1 Then
                'Tapis2
                MetChDansItem(strTêteSeule(TabTapis2(cpt)), NoLabe1(bbx), TapisRept1)
                ' The second mat uses NoLabe1, and so on, up to NoLabe7 for the eighth mat.
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(cpt)), NoLabe1(bby), TapisRept1)
            Else
                'Tapis2 vides
                MetChDansItem("", NoLabe1(bbx), TapisRept1)
                MetChDansItem("", NoLabe1(bby), TapisRept1)
            End If
            'Tapis3
            If UBound(TabTapis3) > cpt - 1 Then
                'Tapis3
                MetChDansItem(strTêteSeule(TabTapis3(cpt)), NoLabe2(bbx), TapisRept1)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(cpt)), NoLabe2(bby), TapisRept1)
            Else
                'Tapis3 vides
                MetChDansItem("", NoLabe2(bbx), TapisRept1)
                MetChDansItem("", NoLabe2(bby), TapisRept1)
            End If

            'Tapis4
            If UBound(TabTapis4) > cpt - 1 Then
                'Tapis4
                MetChDansItem(strTêteSeule(TabTapis4(cpt)), NoLabe3(bbx), TapisRept1)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis4(cpt)), NoLabe3(bby), TapisRept1)
            Else
                'Tapis4 vides
                MetChDansItem("", NoLabe3(bbx), TapisRept1)
                MetChDansItem("", NoLabe3(bby), TapisRept1)
            End If

            'Tapis5
            If UBound(TabTapis5) > cpt - 1 Then
                'Tapis5
                MetChDansItem(strTêteSeule(TabTapis5(cpt)), NoLabe4(bbx), TapisRept1)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis5(cpt)), NoLabe4(bby), TapisRept1)
            Else
                'Tapis5
                MetChDansItem("", NoLabe4(bbx), TapisRept1)
                MetChDansItem("", NoLabe4(bby), TapisRept1)
            End If

            'Tapis6
            If UBound(TabTapis6) > cpt - 1 Then
                'Tapis6
                MetChDansItem(strTêteSeule(TabTapis6(cpt)), NoLabe5(bbx), TapisRept1)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis6(cpt)), NoLabe5(bby), TapisRept1)
            Else
                'Tapis6 VIDE
                MetChDansItem("", NoLabe5(bbx), TapisRept1)
                MetChDansItem("", NoLabe5(bby), TapisRept1)
            End If

            'Tapis7
            If UBound(TabTapis7) > cpt - 1 Then
                'Tapis7
                MetChDansItem(strTêteSeule(TabTapis7(cpt)), NoLabe6(bbx), TapisRept1)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis7(cpt)), NoLabe6(bby), TapisRept1)
            Else
                'Tapis7 vides
                MetChDansItem("", NoLabe6(bbx), TapisRept1)
                MetChDansItem("", NoLabe6(bby), TapisRept1)
            End If
            'Tapis8
            If UBound(TabTapis8) > cpt - 1 Then
                'Tapis8
                MetChDansItem(strTêteSeule(TabTapis8(cpt)), NoLabe7(bbx), TapisRept1)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis8(cpt)), NoLabe7(bby), TapisRept1)
            Else
                'Tapis8 vides
                MetChDansItem("", NoLabe7(bbx), TapisRept1)
                MetChDansItem("", NoLabe7(bby), TapisRept1)
            End If
        Next

        ' The report is attached to the viewer on Form2 and shown modally. Dispose runs only once
        ' that window has been closed.
        fiche1.CrystalReportViewer1.ReportSource = TapisRept1
        fiche1.ShowDialog()
        fiche1.Dispose()

    End Sub

    ''' <summary>
    ''' Hides this form while the help form is open modally, shows it again when help closes, then
    ''' disposes the help form.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim fiche As New FormAide
        Me.Hide()
        fiche.ShowDialog()
        Me.Show()
        fiche.Dispose()
    End Sub

    ''' <summary>
    ''' Attached in the constructor, not by Handles. It passes the first list and mat number 1 to
    ''' the shared handler, as the seven handlers after it do for lists 2 to 8.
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

    Private Sub ListeTapis7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis7, e, 7)
    End Sub

    Private Sub ListeTapis8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis8, e, 8)
    End Sub

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ' In this form, only this call receives indexOfItemUnderMouseToDrag and
        ' dragBoxFromMouseDown, which the MouseMove handlers then read to start a drag. The
        ' right-click transfer state, its source list, Tab1 and Tab2 go with them. RecalcTapisXint
        ' is handed over as a delegate.
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
