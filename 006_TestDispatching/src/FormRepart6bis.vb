Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class FormRepart6bis

    ''' <summary>
    ''' Mat label prefix for the current language, set in Load.
    ''' </summary>
    Dim strTapx As String
    'Contexte du Drag & Drop
    Dim indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Shared by all six lists. The last DragOver in any list writes it, and both DragDrop and the
    ''' source's removal read it.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' Rectangle.Empty means no drag is pending.
    ''' </summary>
    Dim dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Working-area origin at drag start, used to bring the pointer into the coordinates of
    ''' DesktopBounds.
    ''' </summary>
    Dim screenOffset As Point
    'Fin Contexte drag & drop

    Dim MyNoDropCursor As Cursor
    Dim MyNormalCursor As Cursor

    Dim Tab1(), Tab2(), TabTemp(), TabTempBis() As String

    Dim TransfertDroitEnCours As Boolean = False
    Dim CtrlSourceDeClicDroitOrigine As ListBox
    Dim TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' Label last marked for a head swap; starts as Label1.
    ''' </summary>
    Dim ControlLabelTemp As Label
    ''' <summary>
    ''' Normal label background. A label in this colour can be marked; one in Aqua is marked.
    ''' </summary>
    Dim CoulStrltextTapis As Drawing.Color

    Public Sub New()
        InitializeComponent()
        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
        AddHandler ListeTapis2.MouseDown, AddressOf ListeTapis2_MouseDown
        AddHandler ListeTapis3.MouseDown, AddressOf ListeTapis3_MouseDown
        AddHandler ListeTapis4.MouseDown, AddressOf ListeTapis4_MouseDown
        AddHandler ListeTapis5.MouseDown, AddressOf ListeTapis5_MouseDown
        AddHandler ListeTapis6.MouseDown, AddressOf ListeTapis6_MouseDown
    End Sub


#Region "Evènement Listeduel/Doubles Clics"

    'Evènement pour éclater une escouade en deux ---------------------------------------------
    Private Sub ListeTapis1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick

        Dim intDureeDecoupee As Integer
        Dim strCH1decoupee, strCh1TROUVEE As String

        ' Double-clicking empty space leaves no selection, and reading Items at -1 would fail.
        If ListeTapis1.SelectedIndex = -1 Then
            Exit Sub
        End If

        strCh1TROUVEE = ListeTapis1.Items(ListeTapis1.SelectedIndex)


        'Détermination de la nouvelle durée pour les deux escouades--
        intDureeDecoupee = strRetourneTpsDeChEnIntMinutes(Mid(strCh1TROUVEE, (InStr(strCh1TROUVEE, ":") + 2), Len(strCh1TROUVEE))) / 2
        '------------------------------------------------------------
        strCH1decoupee = ChangeTempsDansStrCH1avecIntTps(strCh1TROUVEE, intDureeDecoupee)
        ' Both halves are built from the untouched original text. The first replaces the selected
        ' entry in place. The second is appended at the end of the same list, not next to the
        ' first.
        ListeTapis1.Items(ListeTapis1.SelectedIndex) = "(1) " & strCH1decoupee


        ListeTapis1.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh1TROUVEE, strRetourneTpsDeChEnIntMinutes(Mid(strCh1TROUVEE, (InStr(strCh1TROUVEE, ":") + 2), Len(strCh1TROUVEE))) - intDureeDecoupee))

        ' Rebuilds TabTapis1..6 and the totals, and clears every selection.
        RecalcTapisXint()

    End Sub

    Private Sub ListeTapis2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick

        Dim intDureeDecoupee As Integer
        Dim strCH2decoupee, strCh2Trouvee As String

        If ListeTapis2.SelectedIndex = -1 Then
            Exit Sub
        End If

        strCh2Trouvee = ListeTapis2.Items(ListeTapis2.SelectedIndex)


        ' Same halving and rounding as ListeTapis1: read after the first colon, halved, rounded
        ' half to even.
        intDureeDecoupee = strRetourneTpsDeChEnIntMinutes(Mid(strCh2Trouvee, (InStr(strCh2Trouvee, ":") + 2), Len(strCh2Trouvee))) / 2

        strCH2decoupee = ChangeTempsDansStrCH1avecIntTps(strCh2Trouvee, intDureeDecoupee)

        ListeTapis2.Items(ListeTapis2.SelectedIndex) = "(1) " & strCH2decoupee

        ListeTapis2.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh2Trouvee, strRetourneTpsDeChEnIntMinutes(Mid(strCh2Trouvee, (InStr(strCh2Trouvee, ":") + 2), Len(strCh2Trouvee))) - intDureeDecoupee))

        RecalcTapisXint()

    End Sub


    Private Sub ListeTapis3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis3.DoubleClick

        Dim intDureeDecoupee As Integer
        Dim strCH3decoupee, strCh3Trouvee As String

        If ListeTapis3.SelectedIndex = -1 Then
            Exit Sub
        End If

        strCh3Trouvee = ListeTapis3.Items(ListeTapis3.SelectedIndex)


        intDureeDecoupee = strRetourneTpsDeChEnIntMinutes(Mid(strCh3Trouvee, (InStr(strCh3Trouvee, ":") + 2), Len(strCh3Trouvee))) / 2

        strCH3decoupee = ChangeTempsDansStrCH1avecIntTps(strCh3Trouvee, intDureeDecoupee)

        ListeTapis3.Items(ListeTapis3.SelectedIndex) = "(1) " & strCH3decoupee

        ListeTapis3.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh3Trouvee, strRetourneTpsDeChEnIntMinutes(Mid(strCh3Trouvee, (InStr(strCh3Trouvee, ":") + 2), Len(strCh3Trouvee))) - intDureeDecoupee))

        RecalcTapisXint()

    End Sub

    Private Sub ListeTapis4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis4.DoubleClick

        Dim intDureeDecoupee As Integer
        Dim strCH4decoupee, strCh4Trouvee As String

        If ListeTapis4.SelectedIndex = -1 Then
            Exit Sub
        End If

        strCh4Trouvee = ListeTapis4.Items(ListeTapis4.SelectedIndex)


        intDureeDecoupee = strRetourneTpsDeChEnIntMinutes(Mid(strCh4Trouvee, (InStr(strCh4Trouvee, ":") + 2), Len(strCh4Trouvee))) / 2

        strCH4decoupee = ChangeTempsDansStrCH1avecIntTps(strCh4Trouvee, intDureeDecoupee)

        ListeTapis4.Items(ListeTapis4.SelectedIndex) = "(1) " & strCH4decoupee

        ListeTapis4.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh4Trouvee, strRetourneTpsDeChEnIntMinutes(Mid(strCh4Trouvee, (InStr(strCh4Trouvee, ":") + 2), Len(strCh4Trouvee))) - intDureeDecoupee))

        RecalcTapisXint()

    End Sub


    Private Sub ListeTapis5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis5.DoubleClick

        Dim intDureeDecoupee As Integer
        Dim strCH5decoupee, strCh5Trouvee As String

        If ListeTapis5.SelectedIndex = -1 Then
            Exit Sub
        End If

        strCh5Trouvee = ListeTapis5.Items(ListeTapis5.SelectedIndex)


        intDureeDecoupee = strRetourneTpsDeChEnIntMinutes(Mid(strCh5Trouvee, (InStr(strCh5Trouvee, ":") + 2), Len(strCh5Trouvee))) / 2

        strCH5decoupee = ChangeTempsDansStrCH1avecIntTps(strCh5Trouvee, intDureeDecoupee)

        ListeTapis5.Items(ListeTapis5.SelectedIndex) = "(1) " & strCH5decoupee

        ListeTapis5.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh5Trouvee, strRetourneTpsDeChEnIntMinutes(Mid(strCh5Trouvee, (InStr(strCh5Trouvee, ":") + 2), Len(strCh5Trouvee))) - intDureeDecoupee))

        RecalcTapisXint()

    End Sub


    Private Sub ListeTapis6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis6.DoubleClick

        Dim intDureeDecoupee As Integer
        Dim strCH6decoupee, strCh6Trouvee As String

        If ListeTapis6.SelectedIndex = -1 Then
            Exit Sub
        End If

        strCh6Trouvee = ListeTapis6.Items(ListeTapis6.SelectedIndex)


        intDureeDecoupee = strRetourneTpsDeChEnIntMinutes(Mid(strCh6Trouvee, (InStr(strCh6Trouvee, ":") + 2), Len(strCh6Trouvee))) / 2

        strCH6decoupee = ChangeTempsDansStrCH1avecIntTps(strCh6Trouvee, intDureeDecoupee)

        ListeTapis6.Items(ListeTapis6.SelectedIndex) = "(1) " & strCH6decoupee

        ListeTapis6.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strCh6Trouvee, strRetourneTpsDeChEnIntMinutes(Mid(strCh6Trouvee, (InStr(strCh6Trouvee, ":") + 2), Len(strCh6Trouvee))) - intDureeDecoupee))

        RecalcTapisXint()

    End Sub

#End Region

#Region "Evènements Tapis "

    'Début du drag and drop
#Region "Tapis 1"
    Private Sub ListeTapis1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        'Remet aVide le rectangle sur lequel pointe le curseur, lorsqu'on relâche le clique droit
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove
        ' A drag starts only when the left button is held, dragBoxFromMouseDown is set, and the
        ' pointer has moved outside that box. MouseUp empties the box, so each drag needs a new
        ' press. The dragged item is the one at indexOfItemUnderMouseToDrag, which must be a valid
        ' index in this list.
        If (e.Button And MouseButtons.Left) = MouseButtons.Left AndAlso (Me.dragBoxFromMouseDown <> Rectangle.Empty And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y)) Then

            'Crée des curseurs personnalisés
            Try
                ' The cursor files are loaded by relative name. If either fails, Catch swallows
                ' the error and Finally still runs the whole drag.
                MyNormalCursor = New Cursor("3dwarro.cur")
                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
                ' Un problème est survenu pendant l'exécution
            Finally
                'Stocke le décalage relatif de la position de la souris, par rapport à l'origine de l'écran)
                Me.screenOffset = SystemInformation.WorkingArea.Location
                'Démarre l'opération de Drag and Drop
                Dim dropEffect As DragDropEffects = ListeTapis1.DoDragDrop(ListeTapis1.Items(Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                'Lorsqu'on relâche, si dropEffect = DragDropEffects.Move = true 
                'alors suppression de l'élément sélectionné dans la "collection" (ou dans le tapis)
                'ce marquage réalisé dans la fonction DragDrop situé
                If dropEffect = DragDropEffects.Move Then
                    'Différentier le cas éclatement d'une même escouade sur un CH (si CH intermédiaire)
                    Select Case intNOtapisEnCoursPendantDrag
                        ' DoDragDrop does not return until the target's DragDrop handler has run,
                        ' so the item is already inserted when removal starts. Case 1 treats the
                        ' drop as landing back in ListeTapis1 itself, where that insertion can
                        ' shift the original.
                        Case 1
                            Select Case True
                                ' Dropped at or below the original, or appended at the end (-1):
                                ' the insertion happened after the original, so it is still at its
                                ' old index. Example: A (0) dropped at 2 gives A,B,A,C,D, and
                                ' index 0 is removed.
                                Case Me.indexOfItemUnderMouseToDrag <= Me.indexOfItemUnderMouseToDrop Or Me.indexOfItemUnderMouseToDrop = -1
                                    'Removes the selected item from the collection  
                                    Me.ListeTapis1.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                                ' The drop landed above the dragged item in the same list, so the
                                ' inserted copy pushed the original down one place. Example:
                                ' A,B,C,D with C (index 2) dropped at index 0 becomes C,A,B,C,D,
                                ' and the original C is now at 3.
                                Case Me.indexOfItemUnderMouseToDrag > Me.indexOfItemUnderMouseToDrop
                                    Me.ListeTapis1.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag + 1)
                            End Select
                        ' Any other value means the item went into another list, and
                        ' indexOfItemUnderMouseToDrop then refers to that list, so it plays no
                        ' part here.
                        Case Else
                            'Removes the selected item from the collection  
                            Me.ListeTapis1.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)

                    End Select

                    RecalcTapisXint()
                    ' Selects the item before the removed one, or the first item if the removed
                    ' one was at the top. Nothing is selected when the list is now empty.
                    If Me.indexOfItemUnderMouseToDrag > 0 Then
                        'Sélectionne l'élément précédant l'élément retiré
                        Me.ListeTapis1.SelectedIndex = Me.indexOfItemUnderMouseToDrag - 1
                    ElseIf Me.ListeTapis1.Items.Count > 0 Then
                        'selectionne le premier item
                        Me.ListeTapis1.SelectedIndex = 0
                    End If
                End If
                ' Cursors are disposed after every drag, whether or not the drop was accepted, and
                ' are loaded again on the next one. A move has already recalculated after the
                ' removal above (the target's DragDrop recalculated before the original was
                ' removed); the RecalcTapisXint call below serves any other drag result.
                If Not Me.MyNormalCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNormalCursor.Dispose()
                End If
                If Not Me.MyNoDropCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNoDropCursor.Dispose()
                End If
                'Met à jour les temps des différentes escouades
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        'Les données sont-elles dans un format bien définit ?
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            ' Data without a string format is refused, so no drop effect is shown and DragDrop
            ' does nothing with it.
            e.Effect = DragDropEffects.None
            Return
        End If
        ' DoDragDrop offers All Or Link, which includes Move, so any string dragged from these
        ' lists is shown as a move. DragDrop then reports Move back to the source, which removes
        ' its original.
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            'Les données ont été marquées comme MOVED (DEPLACEES)
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        ' Written on every DragOver into one field shared by all six lists, for whichever list the
        ' pointer is over. e.X and e.Y are screen coordinates, hence PointToClient. IndexFromPoint
        ' gives ListBox.NoMatches (-1) below the last item, which DragDrop turns into an append.
        Me.indexOfItemUnderMouseToDrop = ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    Private Sub ListeTapis1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop

        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            'Lorsqu'on relache, si l'effet est DRAG (soit, soit DEPLACEMENT, soit COPIE), alors on insert l'élément
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                'Insert item dans ListBox
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ' Insert moves the item at that index and every later one down by one. The
                    ' source's removal relies on this shift when both ends are the same list.
                    ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    'Insert item dans ListBox (to the last position if the drop operation is performed)
                    ListeTapis1.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If

        End If
    End Sub

    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag

        'Indique à l'utilisateur si l'opération de Drag & Drop est valide (utilisation d'un curseur personnalisé)
        Dim lb As ListBox = CType(sender, ListBox)
        If lb Is Nothing Then
            Return
        End If
        Dim f As Form = lb.FindForm()
        ' Cancels the drag once the pointer leaves the form. DesktopBounds is measured from the
        ' working-area origin, so the origin saved in screenOffset is subtracted from the screen
        ' position first. Example: with the working area starting at (0, 40), a pointer at screen
        ' y = 100 is compared as y = 60.
        If (MousePosition.X - screenOffset.X) < f.DesktopBounds.Left Or (MousePosition.X - screenOffset.X) > f.DesktopBounds.Right Or (MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top Or (MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom Then
            ' A cancelled drag makes DoDragDrop return None, so the source list keeps its item.
            e.Action = DragAction.Cancel
        End If
    End Sub

#End Region

#Region "Tapis 2"


    Private Sub ListeTapis2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        'Remet aVide le rectangle sur lequel pointe le curseur, lorsqu'on relâche le clique droit
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove
        ' Same drag start rules as ListeTapis1: left button, a pending box, and the pointer
        ' outside it.
        If (e.Button And MouseButtons.Left) = MouseButtons.Left AndAlso (Me.dragBoxFromMouseDown <> Rectangle.Empty And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y)) Then

            'Crée des curseurs personnalisés
            Try
                MyNormalCursor = New Cursor("3dwarro.cur")
                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
                ' Un problème est survenu pendant l'exécution
            Finally
                'Stocke le décalage relatif de la position de la souris, par rapport à l'origine de l'écran)
                Me.screenOffset = SystemInformation.WorkingArea.Location
                ' Démarre l'opération de Drag and Drop
                Dim dropEffect As DragDropEffects = ListeTapis2.DoDragDrop(ListeTapis2.Items(Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                'Lorsqu'on relâche, si dropEffect = DragDropEffects.Move = true 
                'alors suppression de l'élément sélectionné dans la "collection" (ou dans le tapis)
                'ce marquage réalisé dans la fonction DragDrop situé ci-dessous
                If dropEffect = DragDropEffects.Move Then
                    'Différentier le cas éclatement d'une même escouade sur un CH (si CH intermédiaire)
                    Select Case intNOtapisEnCoursPendantDrag
                        Case 2
                            Select Case True
                                Case Me.indexOfItemUnderMouseToDrag <= Me.indexOfItemUnderMouseToDrop Or Me.indexOfItemUnderMouseToDrop = -1
                                    'Removes the selected item from the collection  
                                    Me.ListeTapis2.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                                Case Me.indexOfItemUnderMouseToDrag > Me.indexOfItemUnderMouseToDrop
                                    ' Same index shift as in ListeTapis1: dropped above the
                                    ' original in this list, so the original moved down one.
                                    Me.ListeTapis2.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Case Else
                            'Removes the selected item from the collection  
                            Me.ListeTapis2.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)

                    End Select
                    RecalcTapisXint()
                    If Me.indexOfItemUnderMouseToDrag > 0 Then
                        'Sélectionne l'élément précédant l'élément retiré
                        Me.ListeTapis2.SelectedIndex = Me.indexOfItemUnderMouseToDrag - 1
                    ElseIf Me.ListeTapis2.Items.Count > 0 Then
                        'selectionne le premier item
                        Me.ListeTapis2.SelectedIndex = 0
                    End If
                End If
                If Not Me.MyNormalCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNormalCursor.Dispose()
                End If
                If Not Me.MyNoDropCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNoDropCursor.Dispose()
                End If
                'Met à jour les temps des différentes escouades
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver
        'Les données sont-elles dans un format bien définit ?
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Return
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            'Les données ont été marquées comme MOVED (DEPLACEES)
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        Me.indexOfItemUnderMouseToDrop = ListeTapis2.IndexFromPoint(ListeTapis2.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    Private Sub ListeTapis2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop

        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            'Lorsqu'on relache, si l'effet est DRAG (soit, soit DEPLACEMENT, soit COPIE), alors on insert l'élément
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                'Insert item dans ListBox
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis2.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    'Insert item dans la dernière position de ListBox (to the last position if the drop operation is performed)
                    ListeTapis2.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If

        End If
    End Sub

    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag

        'Indique à l'utilisateur si l'opération de Drag & Drop est valide (utilisation d'un curseur personnalisé)
        Dim lb As ListBox = CType(sender, ListBox)
        If lb Is Nothing Then
            Return
        End If
        Dim f As Form = lb.FindForm()
        If (MousePosition.X - screenOffset.X) < f.DesktopBounds.Left Or (MousePosition.X - screenOffset.X) > f.DesktopBounds.Right Or (MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top Or (MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom Then
            e.Action = DragAction.Cancel
        End If
    End Sub


#End Region

#Region "Tapis 3"


    Private Sub ListeTapis3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        'Remet aVide le rectangle sur lequel pointe le curseur, lorsqu'on relâche le clique droit
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left AndAlso (Me.dragBoxFromMouseDown <> Rectangle.Empty And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y)) Then

            'Crée des curseurs personnalisés
            Try
                MyNormalCursor = New Cursor("3dwarro.cur")
                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
                ' Un problème est survenu pendant l'exécution
            Finally
                'Stocke le décalage relatif de la position de la souris, par rapport à l'origine de l'écran)
                Me.screenOffset = SystemInformation.WorkingArea.Location
                ' Démarre l'opération de Drag and Drop
                Dim dropEffect As DragDropEffects = ListeTapis3.DoDragDrop(ListeTapis3.Items(Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                'Lorsqu'on relâche, si dropEffect = DragDropEffects.Move = true 
                'alors suppression de l'élément sélectionné dans la "collection" (ou dans le tapis)
                'ce marquage réalisé dans la fonction DragDrop situé ci-dessous
                If dropEffect = DragDropEffects.Move Then
                    'Différentier le cas éclatement d'une même escouade sur un CH (si CH intermédiaire)
                    Select Case intNOtapisEnCoursPendantDrag
                        Case 3
                            Select Case True
                                Case Me.indexOfItemUnderMouseToDrag <= Me.indexOfItemUnderMouseToDrop Or Me.indexOfItemUnderMouseToDrop = -1
                                    'Removes the selected item from the collection  
                                    Me.ListeTapis3.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                                Case Me.indexOfItemUnderMouseToDrag > Me.indexOfItemUnderMouseToDrop
                                    ' Same index shift as in ListeTapis1: the original moved down
                                    ' one when the drop landed above it.
                                    Me.ListeTapis3.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Case Else
                            'Removes the selected item from the collection  
                            Me.ListeTapis3.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)

                    End Select
                    RecalcTapisXint()
                    If Me.indexOfItemUnderMouseToDrag > 0 Then
                        'Sélectionne l'élément précédant l'élément retiré
                        Me.ListeTapis3.SelectedIndex = Me.indexOfItemUnderMouseToDrag - 1
                    ElseIf Me.ListeTapis3.Items.Count > 0 Then
                        'selectionne le premier item
                        Me.ListeTapis3.SelectedIndex = 0
                    End If
                End If
                If Not Me.MyNormalCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNormalCursor.Dispose()
                End If
                If Not Me.MyNoDropCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNoDropCursor.Dispose()
                End If

                'Met à jour les temps des différentes escouades
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragOver
        'Les données sont-elles dans un format bien définit ?
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Return
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            'Les données ont été marquées comme MOVED (DEPLACEES)
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        Me.indexOfItemUnderMouseToDrop = ListeTapis3.IndexFromPoint(ListeTapis3.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 3 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    Private Sub ListeTapis3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop

        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            'Lorsqu'on relache, si l'effet est DRAG (soit, soit DEPLACEMENT, soit COPIE), alors on insert l'élément
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                'Insert item dans ListBox
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis3.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    'Insert item dans la dernière position de ListBox (to the last position if the drop operation is performed)
                    ListeTapis3.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If

        End If
    End Sub

    Private Sub ListeTapis3_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag

        'Indique à l'utilisateur si l'opération de Drag & Drop est valide (utilisation d'un curseur personnalisé)
        Dim lb As ListBox = CType(sender, ListBox)
        If lb Is Nothing Then
            Return
        End If
        Dim f As Form = lb.FindForm()
        If (MousePosition.X - screenOffset.X) < f.DesktopBounds.Left Or (MousePosition.X - screenOffset.X) > f.DesktopBounds.Right Or (MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top Or (MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom Then
            e.Action = DragAction.Cancel
        End If
    End Sub


#End Region

#Region "Tapis 4"


    Private Sub ListeTapis4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseUp
        'Remet aVide le rectangle sur lequel pointe le curseur, lorsqu'on relâche le clique droit
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left AndAlso (Me.dragBoxFromMouseDown <> Rectangle.Empty And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y)) Then

            'Crée des curseurs personnalisés
            Try
                MyNormalCursor = New Cursor("3dwarro.cur")
                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
                ' Un problème est survenu pendant l'exécution
            Finally
                'Stocke le décalage relatif de la position de la souris, par rapport à l'origine de l'écran)
                Me.screenOffset = SystemInformation.WorkingArea.Location
                ' Démarre l'opération de Drag and Drop
                Dim dropEffect As DragDropEffects = ListeTapis4.DoDragDrop(ListeTapis4.Items(Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                'Lorsqu'on relâche, si dropEffect = DragDropEffects.Move = true 
                'alors suppression de l'élément sélectionné dans la "collection" (ou dans le tapis)
                'ce marquage réalisé dans la fonction DragDrop situé ci-dessous
                If dropEffect = DragDropEffects.Move Then
                    'Différentier le cas éclatement d'une même escouade sur un CH (si CH intermédiaire)
                    Select Case intNOtapisEnCoursPendantDrag
                        Case 4
                            Select Case True
                                Case Me.indexOfItemUnderMouseToDrag <= Me.indexOfItemUnderMouseToDrop Or Me.indexOfItemUnderMouseToDrop = -1
                                    'Removes the selected item from the collection  
                                    Me.ListeTapis4.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                                Case Me.indexOfItemUnderMouseToDrag > Me.indexOfItemUnderMouseToDrop
                                    ' Same index shift as in ListeTapis1: the original moved down
                                    ' one when the drop landed above it.
                                    Me.ListeTapis4.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Case Else
                            'Removes the selected item from the collection  
                            Me.ListeTapis4.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)

                    End Select
                    RecalcTapisXint()
                    If Me.indexOfItemUnderMouseToDrag > 0 Then
                        'Sélectionne l'élément précédant l'élément retiré
                        Me.ListeTapis4.SelectedIndex = Me.indexOfItemUnderMouseToDrag - 1
                    ElseIf Me.ListeTapis4.Items.Count > 0 Then
                        'selectionne le premier item
                        Me.ListeTapis4.SelectedIndex = 0
                    End If
                End If
                If Not Me.MyNormalCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNormalCursor.Dispose()
                End If
                If Not Me.MyNoDropCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNoDropCursor.Dispose()
                End If
                'Met à jour les temps des différentes escouades
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis4_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragOver
        'Les données sont-elles dans un format bien définit ?
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Return
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            'Les données ont été marquées comme MOVED (DEPLACEES)
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        Me.indexOfItemUnderMouseToDrop = ListeTapis4.IndexFromPoint(ListeTapis4.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 4 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    Private Sub ListeTapis4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragDrop

        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            'Lorsqu'on relache, si l'effet est DRAG (soit, soit DEPLACEMENT, soit COPIE), alors on insert l'élément
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                'Insert item dans ListBox
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis4.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    'Insert item dans la dernière position de ListBox (to the last position if the drop operation is performed)
                    ListeTapis4.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If

        End If
    End Sub

    Private Sub ListeTapis4_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis4.QueryContinueDrag

        'Indique à l'utilisateur si l'opération de Drag & Drop est valide (utilisation d'un curseur personnalisé)
        Dim lb As ListBox = CType(sender, ListBox)
        If lb Is Nothing Then
            Return
        End If
        Dim f As Form = lb.FindForm()
        If (MousePosition.X - screenOffset.X) < f.DesktopBounds.Left Or (MousePosition.X - screenOffset.X) > f.DesktopBounds.Right Or (MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top Or (MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom Then
            e.Action = DragAction.Cancel
        End If
    End Sub


#End Region

#Region "Tapis 5"

    Private Sub ListeTapis5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseUp
        'Remet aVide le rectangle sur lequel pointe le curseur, lorsqu'on relâche le clique droit
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis5.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left AndAlso (Me.dragBoxFromMouseDown <> Rectangle.Empty And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y)) Then

            'Crée des curseurs personnalisés
            Try
                MyNormalCursor = New Cursor("3dwarro.cur")
                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
                ' Un problème est survenu pendant l'exécution
            Finally
                'Stocke le décalage relatif de la position de la souris, par rapport à l'origine de l'écran)
                Me.screenOffset = SystemInformation.WorkingArea.Location
                ' Démarre l'opération de Drag and Drop
                Dim dropEffect As DragDropEffects = ListeTapis5.DoDragDrop(ListeTapis5.Items(Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                'Lorsqu'on relâche, si dropEffect = DragDropEffects.Move = true 
                'alors suppression de l'élément sélectionné dans la "collection" (ou dans le tapis)
                'ce marquage réalisé dans la fonction DragDrop situé ci-dessous


                If dropEffect = DragDropEffects.Move Then
                    'Différentier le cas éclatement d'une même escouade sur un CH (si CH intermédiaire)
                    Select Case intNOtapisEnCoursPendantDrag
                        Case 5
                            Select Case True
                                Case Me.indexOfItemUnderMouseToDrag <= Me.indexOfItemUnderMouseToDrop Or Me.indexOfItemUnderMouseToDrop = -1
                                    'Removes the selected item from the collection  
                                    Me.ListeTapis5.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                                Case Me.indexOfItemUnderMouseToDrag > Me.indexOfItemUnderMouseToDrop
                                    ' Same index shift as in ListeTapis1: the original moved down
                                    ' one when the drop landed above it.
                                    Me.ListeTapis5.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Case Else
                            'Removes the selected item from the collection  
                            Me.ListeTapis5.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                    End Select
                    RecalcTapisXint()
                    If Me.indexOfItemUnderMouseToDrag > 0 Then
                        'Sélectionne l'élément précédant l'élément retiré
                        Me.ListeTapis5.SelectedIndex = Me.indexOfItemUnderMouseToDrag - 1
                    ElseIf Me.ListeTapis5.Items.Count > 0 Then
                        'selectionne le premier item
                        Me.ListeTapis5.SelectedIndex = 0
                    End If
                End If
                If Not Me.MyNormalCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNormalCursor.Dispose()
                End If
                If Not Me.MyNoDropCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNoDropCursor.Dispose()
                End If
                'Met à jour les temps des différentes escouades
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragOver
        'Les données sont-elles dans un format bien définit ?
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Return
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            'Les données ont été marquées comme MOVED (DEPLACEES)
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        Me.indexOfItemUnderMouseToDrop = ListeTapis5.IndexFromPoint(ListeTapis5.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 5 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    Private Sub ListeTapis5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis5.DragDrop

        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            'Lorsqu'on relache, si l'effet est DRAG (soit, soit DEPLACEMENT, soit COPIE), alors on insert l'élément
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                'Insert item dans ListBox
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis5.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    'Insert item dans la dernière position de ListBox (to the last position if the drop operation is performed)
                    ListeTapis5.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If

        End If
    End Sub

    Private Sub ListeTapis5_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis5.QueryContinueDrag
        'Indique à l'utilisateur si l'opération de Drag & Drop est valide (utilisation d'un curseur personnalisé)
        Dim lb As ListBox = CType(sender, ListBox)
        If lb Is Nothing Then
            Return
        End If
        Dim f As Form = lb.FindForm()
        If (MousePosition.X - screenOffset.X) < f.DesktopBounds.Left Or (MousePosition.X - screenOffset.X) > f.DesktopBounds.Right Or (MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top Or (MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom Then
            e.Action = DragAction.Cancel
        End If
    End Sub

#End Region

#Region "Tapis 6 "

    Private Sub ListeTapis6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis6.MouseUp
        'Remet aVide le rectangle sur lequel pointe le curseur, lorsqu'on relâche le clique droit
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis6.MouseMove
        If (e.Button And MouseButtons.Left) = MouseButtons.Left AndAlso (Me.dragBoxFromMouseDown <> Rectangle.Empty And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y)) Then

            'Crée des curseurs personnalisés
            Try
                MyNormalCursor = New Cursor("3dwarro.cur")
                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
                ' Un problème est survenu pendant l'exécution
            Finally
                'Stocke le décalage relatif de la position de la souris, par rapport à l'origine de l'écran)
                Me.screenOffset = SystemInformation.WorkingArea.Location
                ' Démarre l'opération de Drag and Drop
                Dim dropEffect As DragDropEffects = ListeTapis6.DoDragDrop(ListeTapis6.Items(Me.indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)
                'Lorsqu'on relâche, si dropEffect = DragDropEffects.Move = true 
                'alors suppression de l'élément sélectionné dans la "collection" (ou dans le tapis)
                'ce marquage réalisé dans la fonction DragDrop situé ci-dessous


                If dropEffect = DragDropEffects.Move Then
                    'Différentier le cas éclatement d'une même escouade sur un CH (si CH intermédiaire)
                    Select Case intNOtapisEnCoursPendantDrag
                        Case 6
                            Select Case True
                                Case Me.indexOfItemUnderMouseToDrag <= Me.indexOfItemUnderMouseToDrop Or Me.indexOfItemUnderMouseToDrop = -1
                                    'Removes the selected item from the collection  
                                    Me.ListeTapis6.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                                Case Me.indexOfItemUnderMouseToDrag > Me.indexOfItemUnderMouseToDrop
                                    ' Same index shift as in ListeTapis1: the original moved down
                                    ' one when the drop landed above it.
                                    Me.ListeTapis6.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Case Else
                            'Removes the selected item from the collection  
                            Me.ListeTapis6.Items.RemoveAt(Me.indexOfItemUnderMouseToDrag)
                    End Select
                    RecalcTapisXint()
                    If Me.indexOfItemUnderMouseToDrag > 0 Then
                        'Sélectionne l'élément précédant l'élément retiré
                        Me.ListeTapis6.SelectedIndex = Me.indexOfItemUnderMouseToDrag - 1
                    ElseIf Me.ListeTapis6.Items.Count > 0 Then
                        'selectionne le premier item
                        Me.ListeTapis6.SelectedIndex = 0
                    End If
                End If
                If Not Me.MyNormalCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNormalCursor.Dispose()
                End If
                If Not Me.MyNoDropCursor Is Nothing Then
                    'Nettoie les curseurs de draq and drop personnalisés 
                    Me.MyNoDropCursor.Dispose()
                End If
                'Met à jour les temps des différentes escouades
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis6_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis6.DragOver
        'Les données sont-elles dans un format bien définit ?
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
            Return
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            'Les données ont été marquées comme MOVED (DEPLACEES)
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        Me.indexOfItemUnderMouseToDrop = ListeTapis6.IndexFromPoint(ListeTapis6.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 6 ' tapis sous la souris, qui recevra le dépôt
    End Sub

    Private Sub ListeTapis6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis6.DragDrop

        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            'Lorsqu'on relache, si l'effet est DRAG (soit, soit DEPLACEMENT, soit COPIE), alors on insert l'élément
            If e.Effect = DragDropEffects.Copy Or e.Effect = DragDropEffects.Move Then
                'Insert item dans ListBox
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis6.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    'Insert item dans la dernière position de ListBox (to the last position if the drop operation is performed)
                    ListeTapis6.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If

        End If
    End Sub

    Private Sub ListeTapis6_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis6.QueryContinueDrag
        'Indique à l'utilisateur si l'opération de Drag & Drop est valide (utilisation d'un curseur personnalisé)
        Dim lb As ListBox = CType(sender, ListBox)
        If lb Is Nothing Then
            Return
        End If
        Dim f As Form = lb.FindForm()
        If (MousePosition.X - screenOffset.X) < f.DesktopBounds.Left Or (MousePosition.X - screenOffset.X) > f.DesktopBounds.Right Or (MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top Or (MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom Then
            e.Action = DragAction.Cancel
        End If
    End Sub

#End Region

#End Region

    Private Sub FormTest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' ControlLabelTemp must not be Nothing on the first label click. Label1's starting colour
        ' becomes the 'not marked' colour for all six labels.
        Me.ControlLabelTemp = Label1
        Me.CoulStrltextTapis = Label1.BackColor

        ' Any language other than FR falls back to English. strTapx is the prefix written before
        ' each mat digit in the labels.
        Select Case Langue 'Déclare dans le code langue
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

        Dim i, intSTapis As Integer

        ' Called before the TabTapis arrays are summed and loaded into the lists.
        MiseEnPlaceDesSauvegardesSurDisque(Me)

        '------ INITIALISATION DES DONNEES

        'Sueuduel calcule et visualise la somme (tps) de chaque tapis   

        'Traitement de TapisXint pour calculer la somme des CH de chaque Tapis
        intSTapis = 0

        ' Each mat's total is summed from its array before the same array fills the list, so label
        ' and list start from the same data.
        For i = 0 To UBound(TabTapis1)

            intSTapis += strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))

        Next

        Label1.Text = strTapx & "1 = " & strTpsShortMinToHm(intSTapis)
        ListeTapis1.Items.AddRange(TabTapis1)


        intSTapis = 0

        For i = 0 To UBound(TabTapis2)

            intSTapis += strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))

        Next
        Label2.Text = strTapx & "2 = " & strTpsShortMinToHm(intSTapis)
        ListeTapis2.Items.AddRange(TabTapis2)


        intSTapis = 0

        For i = 0 To UBound(TabTapis3)

            intSTapis += strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))

        Next

        Label3.Text = strTapx & "3 = " & strTpsShortMinToHm(intSTapis)
        ListeTapis3.Items.AddRange(TabTapis3)


        intSTapis = 0

        For i = 0 To UBound(TabTapis4)

            intSTapis += strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(i))

        Next

        Label4.Text = strTapx & "4 = " & strTpsShortMinToHm(intSTapis)
        ListeTapis4.Items.AddRange(TabTapis4)

        intSTapis = 0

        For i = 0 To UBound(TabTapis5)

            intSTapis += strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(i))

        Next

        Label5.Text = strTapx & "5 = " & strTpsShortMinToHm(intSTapis)
        ListeTapis5.Items.AddRange(TabTapis5)

        intSTapis = 0

        For i = 0 To UBound(TabTapis6)

            intSTapis += strRetourneTpsDeTableauChEnIntMinutes(TabTapis6(i))

        Next

        Label6.Text = strTapx & "6 = " & strTpsShortMinToHm(intSTapis)
        ListeTapis6.Items.AddRange(TabTapis6)


    End Sub

#Region "Evènement sur Listbox"
    ''' <summary>
    ''' Restores the saved layout into the lists and labels only.
    ''' </summary>
    Private Sub ButtonRéinit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click

        'Remet les collection de départ
        'Nettoie tous les tapis
        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()
        ListeTapis4.Items.Clear()
        ListeTapis5.Items.Clear()
        ListeTapis6.Items.Clear()

        'Remet les tapis de départ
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

        If UBound(TabSave5) > -1 AndAlso TabSave5(0) <> Nothing Then

            ListeTapis5.Items.AddRange(TabSave5)

        End If

        If UBound(TabSave6) > -1 AndAlso TabSave6(0) <> Nothing Then

            ListeTapis6.Items.AddRange(TabSave6)

        End If

        ' Totals come straight from the saved arrays. TabTapis1..6 are not rebuilt here. They keep
        ' the layout of the last RecalcTapisXint call until the next split or drop, and
        ' ButtonOK_Click reads them.
        Label1.Text = strTapx & "1 = " & strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx & "2 = " & strTempsTotalDeTab(TabSave2)
        Label3.Text = strTapx & "3 = " & strTempsTotalDeTab(TabSave3)
        Label4.Text = strTapx & "4 = " & strTempsTotalDeTab(TabSave4)
        Label5.Text = strTapx & "5 = " & strTempsTotalDeTab(TabSave5)
        Label6.Text = strTapx & "6 = " & strTempsTotalDeTab(TabSave6)

    End Sub

    Private Sub DéSelectionne()

        'Déselectionne dernier CH cliqué (si "out side")

        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1
        ListeTapis6.SelectedIndex = -1

    End Sub

    Private Sub ButtonRet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        Me.Close()

    End Sub
#End Region

#Region "Intercalage C1 C2 : Evenement Label"
    ''' <summary>
    ''' Two-click swap of mat heads. The first click on a label in the normal colour marks it Aqua
    ''' and remembers it. The next click on any label, while the remembered one is Aqua, passes both
    ''' label texts to strIntervertitTêtesC1etC2 and restores both colours. At most one label is
    ''' marked at a time.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click, Label3.Click, Label2.Click, Label1.Click, Label6.Click, Label5.Click

        Select Case True


            ' Tested first, so a second click always completes a pending swap rather than starting
            ' a new one.
            Case ControlLabelTemp.BackColor = Color.Aqua

                'Intervertie C1 et C2
                strIntervertitTêtesC1etC2(ControlLabelTemp.Text, CType(sender, Label).Text)

                'Rétabli le BackColor initial du Label : Change CoulStrltextTapis par post Héritage
                ControlLabelTemp.BackColor = Me.CoulStrltextTapis
                CType(sender, Label).BackColor = Me.CoulStrltextTapis

            ' Reached only when no swap is pending; a label in any other colour is ignored.
            Case CType(sender, Label).BackColor = Me.CoulStrltextTapis
                '-------------------------------------------------------

                ControlLabelTemp = CType(sender, Label)
                CType(sender, Label).BackColor = Color.Aqua

        End Select

    End Sub
#End Region

#Region "Routine sortie vers état et aperçu"
    ''' <summary>
    ''' Rebuilds TabTapis1..6 from the lists, recomputes every total and clears all selections. Call
    ''' it after any change to a list, since ButtonOK_Click reads the arrays, not the lists.
    ''' </summary>
    Private Sub RecalcTapisXint()

        Dim m, i As Integer

        'Met à jour les listes de CH
        ListeTapis1.Refresh()
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()
        ListeTapis4.Refresh()
        ListeTapis5.Refresh()
        ListeTapis6.Refresh()


        ' Each array is cut to one slot before it is filled. An empty list therefore leaves a
        ' one-element array holding Nothing, so UBound is 0 rather than -1. The sums here,
        ' ButtonOK_Click and the report loop all see that one Nothing entry.
        ReDim TabTapis1(0)

        For i = 0 To (ListeTapis1.Items.Count - 1)
            ReDim Preserve TabTapis1(i)
            ' Each entry is stored as the item's text, in list order.
            TabTapis1(i) = ListeTapis1.Items(i).ToString
        Next

        ReDim TabTapis2(0)
        For i = 0 To (ListeTapis2.Items.Count - 1)
            ReDim Preserve TabTapis2(i)
            TabTapis2(i) = ListeTapis2.Items(i).ToString
        Next

        ReDim TabTapis3(0)
        For i = 0 To (ListeTapis3.Items.Count - 1)
            ReDim Preserve TabTapis3(i)
            TabTapis3(i) = ListeTapis3.Items(i).ToString
        Next

        ReDim TabTapis4(0)
        For i = 0 To (ListeTapis4.Items.Count - 1)
            ReDim Preserve TabTapis4(i)
            TabTapis4(i) = ListeTapis4.Items(i).ToString
        Next

        ReDim TabTapis5(0)
        For i = 0 To (ListeTapis5.Items.Count - 1)
            ReDim Preserve TabTapis5(i)
            TabTapis5(i) = ListeTapis5.Items(i).ToString
        Next

        ReDim TabTapis6(0)
        For i = 0 To (ListeTapis6.Items.Count - 1)
            ReDim Preserve TabTapis6(i)
            TabTapis6(i) = ListeTapis6.Items(i).ToString
        Next

        'Pour tous les tapis


        '---------------------------
        'Recalcule le temps du tapis1
        m = 0

        For i = 0 To UBound(TabTapis1)

            m += strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))

        Next

        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(m)
        '---------------------------
        'Recalcule le temps du tapis2
        m = 0

        For i = 0 To UBound(TabTapis2)

            m += strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))

        Next

        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(m)

        '---------------------------

        m = 0

        For i = 0 To UBound(TabTapis3)

            m += strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(i))

        Next

        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(m)

        '---------------------------

        m = 0

        For i = 0 To UBound(TabTapis4)

            m += strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(i))

        Next

        Label4.Text = strTapx & Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(m)

        '---------------------------

        m = 0

        For i = 0 To UBound(TabTapis5)

            m += strRetourneTpsDeTableauChEnIntMinutes(TabTapis5(i))

        Next

        Label5.Text = strTapx & Mid(Label5.Text, InStr(Label5.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(m)

        '---------------------------

        m = 0

        For i = 0 To UBound(TabTapis6)

            m += strRetourneTpsDeTableauChEnIntMinutes(TabTapis6(i))

        Next

        Label6.Text = strTapx & Mid(Label6.Text, InStr(Label6.Text, "=") - 2, 1) & " = " & strTpsShortMinToHm(m)

        ' Every list loses its selection here, so a split needs the squad to be selected again.
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ListeTapis5.SelectedIndex = -1
        ListeTapis6.SelectedIndex = -1

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        Met_vide_dansTB(TabEnr1de6)
        Met_vide_dansTB(TabEnr2de6)
        Met_vide_dansTB(TabEnr3de6)
        Met_vide_dansTB(TabEnr4de6)
        Met_vide_dansTB(TabEnr5de6)
        Met_vide_dansTB(TabEnr6de6)

        ' Array.Copy throws if a TabEnr array is shorter than the matching TabTapis array, so each
        ' must hold at least as many entries as that mat.
        Array.Copy(TabTapis1, TabEnr1de6, TabTapis1.Length)
        Array.Copy(TabTapis2, TabEnr2de6, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de6, TabTapis3.Length)
        Array.Copy(TabTapis4, TabEnr4de6, TabTapis4.Length)
        Array.Copy(TabTapis5, TabEnr5de6, TabTapis5.Length)
        Array.Copy(TabTapis6, TabEnr6de6, TabTapis6.Length)

        Dim i As Integer
        Dim CTapis1, CTapis2, CTapis3, CTapis4, CTapis5, CTapis6 As String
        Dim CTapisX(), CTapisX2(), CTapisX3(), CTapisX4(), CTapisX5(), CTapisX6() As Integer
        Dim TextO As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim teteS, queueS As Integer

        'Mettre à jour le nombre de CH du tapis
        MàJ_nbx_Tapis(Me, 6)
        '---------------------------------

        Dim RepartM6bis As ReportDocument = New Rept6BIS

        Dim AffichSueuax As Form2 = New Form2

        ' The report must contain an object named TextTitre that is a TextObject, or this cast
        ' fails.
        TextO = CType(RepartM6bis.ReportDefinition.ReportObjects.Item("TextTitre"), CrystalDecisions.CrystalReports.Engine.TextObject)

        TextO.Text = TitreDeLaCompétition

        'Extrait le label Total tapis 1

        CTapis1 = Mid(Me.Label1.Text, (InStr(Me.Label1.Text, "=") - 2), 1)
        CTapis2 = Mid(Me.Label2.Text, (InStr(Me.Label2.Text, "=") - 2), 1)
        CTapis3 = Mid(Me.Label3.Text, (InStr(Me.Label3.Text, "=") - 2), 1)
        CTapis4 = Mid(Me.Label4.Text, (InStr(Me.Label4.Text, "=") - 2), 1)
        CTapis5 = Mid(Me.Label5.Text, (InStr(Me.Label5.Text, "=") - 2), 1)
        CTapis6 = Mid(Me.Label6.Text, (InStr(Me.Label6.Text, "=") - 2), 1)

        ' The numeric argument is tied to the layout of RepartM6bis, the report passed alongside
        ' it. The CTapisX tables below follow the same rule.
        MetChDansItem(CTapis1, 2, RepartM6bis)
        MetChDansItem(CTapis2, 3, RepartM6bis)
        MetChDansItem(CTapis3, 23, RepartM6bis)
        MetChDansItem(CTapis4, 42, RepartM6bis)
        MetChDansItem(CTapis5, 55, RepartM6bis)
        MetChDansItem(CTapis6, 68, RepartM6bis)

        ' Totals are summed again from TabTapis1..6 rather than read from the labels.
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis1)), 38, RepartM6bis)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis2)), 39, RepartM6bis)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis3)), 40, RepartM6bis)

        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis4)), 78, RepartM6bis)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis5)), 66, RepartM6bis)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis6)), 53, RepartM6bis)

        ' Ten entries per mat, read in pairs: even positions take a squad's head and odd positions
        ' its tail, for five squads. Each table must hold at least ten entries or the loop below
        ' runs past its end.
        CTapisX = New Integer() _
        {4, _
         5, _
         6, _
         7, _
         8, _
         9, _
         10, _
         19, _
         37, _
         36}

        CTapisX2 = New Integer() _
        {17, _
         16, _
         15, _
         14, _
         13, _
         12, _
         11, _
         20, _
         35, _
         32}

        CTapisX3 = New Integer() _
        {30, _
        29, _
        28, _
        27, _
        26, _
        25, _
        24, _
        31, _
        33, _
        34}

        CTapisX4 = New Integer() _
        {75, _
         74, _
         73, _
         72, _
         71, _
         70, _
         69, _
         76, _
         77, _
         79}

        CTapisX5 = New Integer() _
        {62, _
        61, _
        60, _
        59, _
        58, _
        57, _
        56, _
        63, _
        65, _
        64}

        CTapisX6 = New Integer() _
        {49, _
        48, _
        47, _
        46, _
        45, _
        44, _
        43, _
        50, _
        52, _
        51}

        ' Only the first five entries of each mat reach the report; further ones are left out.
        ' Example: i = 3 uses table positions 6 and 7.
        For i = 0 To 4  'pour les 5 ch de chaque Escadron

            teteS = i * 2
            queueS = i * 2 + 1


            'Traitement Tapis 1-----------------------------------------------------------------------
            If UBound(TabTapis1) > (i - 1) Then

                ' UBound > i - 1 means entry i exists. Otherwise both report slots for that squad
                ' are set to empty text.
                MetChDansItem(strTêteSeule(TabTapis1(i)), CTapisX(teteS), RepartM6bis)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(i)), CTapisX(queueS), RepartM6bis)

            Else

                MetChDansItem("", CTapisX(teteS), RepartM6bis)
                MetChDansItem("", CTapisX(queueS), RepartM6bis)

            End If

            'Traitement Tapis 2-----------------------------------------------------------------------
            If UBound(TabTapis2) > (i - 1) Then

                MetChDansItem(strTêteSeule(TabTapis2(i)), CTapisX2(teteS), RepartM6bis)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(i)), CTapisX2(queueS), RepartM6bis)

            Else

                MetChDansItem("", CTapisX2(teteS), RepartM6bis)
                MetChDansItem("", CTapisX2(queueS), RepartM6bis)

            End If

            'Traitement Tapis 3-----------------------------------------------------------------------
            If UBound(TabTapis3) > (i - 1) Then

                MetChDansItem(strTêteSeule(TabTapis3(i)), CTapisX3(teteS), RepartM6bis)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(i)), CTapisX3(queueS), RepartM6bis)

            Else

                MetChDansItem("", CTapisX3(teteS), RepartM6bis)
                MetChDansItem("", CTapisX3(queueS), RepartM6bis)

            End If

            'Traitement Tapis 4-----------------------------------------------------------------------
            If UBound(TabTapis4) > (i - 1) Then

                MetChDansItem(strTêteSeule(TabTapis4(i)), CTapisX4(teteS), RepartM6bis)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis4(i)), CTapisX4(queueS), RepartM6bis)

            Else

                MetChDansItem("", CTapisX4(teteS), RepartM6bis)
                MetChDansItem("", CTapisX4(queueS), RepartM6bis)

            End If


            'Traitement Tapis 5-----------------------------------------------------------------------
            If UBound(TabTapis5) > (i - 1) Then

                MetChDansItem(strTêteSeule(TabTapis5(i)), CTapisX5(teteS), RepartM6bis)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis5(i)), CTapisX5(queueS), RepartM6bis)

            Else

                MetChDansItem("", CTapisX5(teteS), RepartM6bis)
                MetChDansItem("", CTapisX5(queueS), RepartM6bis)

            End If

            'Traitement Tapis 6-----------------------------------------------------------------------
            If UBound(TabTapis6) > (i - 1) Then

                MetChDansItem(strTêteSeule(TabTapis6(i)), CTapisX6(teteS), RepartM6bis)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis6(i)), CTapisX6(queueS), RepartM6bis)

            Else

                MetChDansItem("", CTapisX6(teteS), RepartM6bis)
                MetChDansItem("", CTapisX6(queueS), RepartM6bis)

            End If


        Next

        ' ShowDialog blocks until the viewer closes, and the viewer form is disposed right after.
        AffichSueuax.CrystalReportViewer1.ReportSource = RepartM6bis
        AffichSueuax.ShowDialog()
        AffichSueuax.Dispose()
        RepartM6bis.Close()
        RepartM6bis.Dispose()

    End Sub
#End Region

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim FAide As FormAide = New FormAide

        ' This form is hidden while the modal help is open and shown again when the help closes.
        Me.Hide()
        FAide.ShowDialog()
        Me.Show()
        FAide.Dispose()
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

    Private Sub ListeTapis6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ListeTapisX_MouseDown(ListeTapis6, e, 6)
    End Sub

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
