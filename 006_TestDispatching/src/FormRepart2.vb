' Lets the user rearrange entries between two list boxes, ListeTapis1 and ListeTapis2, then
' print-preview the result or return to the previous screen. On load, the shared arrays TabTapis1
' and TabTapis2 fill the lists and the two labels show each list's total time. Each change,
' whether a drag-drop, a double-click split or a mouse-down handled by ClicSurUnTapis, ends in
' RecalcTapisXint, which writes the lists back into TabTapis1 and TabTapis2 and rebuilds the
' labels. Drag state lives in fields: the source list's MouseMove starts the drag, while the
' target's DragOver records the drop index and the target list number, which the source reads
' after DoDragDrop returns. ButtonOK copies the arrays into the report record arrays and fills a
' Crystal report, and ButtonRet updates and saves before closing.
Imports CrystalDecisions.CrystalReports.Engine
Public Class FormRepart2
    Dim strItemEnlevé As String = ""
    Dim strTapx As String
    ''' <summary>
    ''' Index of the entry being dragged; it is passed with dragBoxFromMouseDown to ClicSurUnTapis
    ''' on mouse down and is not assigned anywhere else in this form.
    ''' </summary>
    Private indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Set by the DragOver of whichever list is under the pointer; it is -1 when the pointer is
    ''' below the last entry. DragDrop inserts at this index, and the source's MouseMove uses it to
    ''' find where the original entry ended up.
    ''' </summary>
    Private indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' A drag starts only once the pointer leaves this rectangle with the left button held; MouseUp
    ''' resets it to Empty so that a plain click never starts a drag.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Working-area origin captured at the start of each drag; QueryContinueDrag subtracts it from
    ''' the cursor position before comparing with the form bounds.
    ''' </summary>
    Private screenOffset As Point
    ''' <summary>
    ''' Both cursors are loaded from files at the start of a drag and disposed when DoDragDrop
    ''' returns; a failed load is swallowed by the empty Catch and leaves the field Nothing or with
    ''' its earlier value.
    ''' </summary>
    Dim MyNoDropCursor As Cursor
    Dim MyNormalCursor As Cursor
    ''' <summary>
    ''' Tab1 and Tab2 are only passed through to ClicSurUnTapis on mouse down.
    ''' </summary>
    Dim Tab1() As String
    Dim Tab2() As String
    Dim TabTemp() As String
    Dim TabTempBis() As String
    Dim ClicD As Boolean = False
    ''' <summary>
    ''' Passed with CtrlSourceDeClicDroitOrigine to ClicSurUnTapis on each mouse down.
    ''' </summary>
    Dim TransfertDroitEnCours As Boolean = False
    Dim CtrlSourceDeClicDroitOrigine As ListBox
    Dim TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' Label clicked first in a two-click swap; set to Label1 on load so Label1_Click never reads
    ''' Nothing.
    ''' </summary>
    Dim ControlLabelTemp As Label
    ''' <summary>
    ''' Normal label background captured on load; a label with this colour counts as unselected in
    ''' Label1_Click.
    ''' </summary>
    Dim CoulStrltextTapis As Color

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Code permettant les échanges de têtes sur les ListBox '
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub ListeTapis1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick

        Dim intTemps As Integer
        Dim strNAtnous As String

        ' With no selection there is nothing to split.
        If ListeTapis1.SelectedIndex = -1 Then Exit Sub

        Dim strItem As String = ListeTapis1.Items(ListeTapis1.SelectedIndex)

        ' The time is read from two characters after the first colon to the end of the item.
        ' The first half is the integer half and the second half takes the remainder, so 45 minutes
        ' gives 22 and 23.
        Dim intTotal As Integer = strRetourneTpsDeChEnIntMinutes(Mid(strItem, InStr(strItem, ":") + 2, Len(strItem)))
        intTemps = intTotal \ 2

        ' strNAtnous is the selected entry rewritten with the first half of its time.
        strNAtnous = ChangeTempsDansStrCH1avecIntTps(strItem, intTemps)

        ' The two halves add up to the original time. The first replaces the selected entry and
        ' the second is added at the end of the same list.
        ListeTapis1.Items(ListeTapis1.SelectedIndex) = "(1) " + strNAtnous
        ListeTapis1.Items.Add("(2) " + ChangeTempsDansStrCH1avecIntTps(strItem, intTotal - intTemps))

        ' Writes both lists back into TabTapis1 and TabTapis2, refreshes the totals and clears the
        ' selection.
        RecalcTapisXint()
    End Sub

    Private Sub ListeTapis2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick

        Dim intTemps As Integer
        Dim strNAtnous As String

        ' Same split as on the first list, applied to the second list.
        If ListeTapis2.SelectedIndex = -1 Then Exit Sub

        Dim strItem As String = ListeTapis2.Items(ListeTapis2.SelectedIndex)

        ' The time is read after the first colon and halved; the second half takes the remainder,
        ' so 45 gives 22 and 23.
        Dim intTotal As Integer = strRetourneTpsDeChEnIntMinutes(Mid(strItem, InStr(strItem, ":") + 2, Len(strItem)))
        intTemps = intTotal \ 2

        strNAtnous = ChangeTempsDansStrCH1avecIntTps(strItem, intTemps)

        ListeTapis2.Items(ListeTapis2.SelectedIndex) = "(1) " + strNAtnous
        ListeTapis2.Items.Add("(2) " + ChangeTempsDansStrCH1avecIntTps(strItem, intTotal - intTemps))

        ' The total of the second list is unchanged by the split, but the arrays must still be
        ' refreshed with the new entries.
        RecalcTapisXint()
    End Sub

    Private Sub ListeTapis1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove
        ' Both conditions must hold: left button down and pointer outside the drag box set on
        ' mouse down.
        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) _
            AndAlso ((dragBoxFromMouseDown <> Rectangle.Empty) And Not (dragBoxFromMouseDown.Contains(e.X, e.Y))) Then
            Try
                MyNormalCursor = New Cursor("3dwarro.cur")

                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
            Finally
                ' Stored before DoDragDrop because QueryContinueDrag reads it while the drag is
                ' running.
                screenOffset = SystemInformation.WorkingArea.Location

                ' DoDragDrop blocks until the drop ends; meanwhile the target's DragOver sets the
                ' drop index and list number, and the target's DragDrop inserts the entry. The
                ' returned effect tells whether the entry was moved.
                Dim dropEffect As DragDropEffects = ListeTapis1.DoDragDrop(ListeTapis1.Items(indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)

                ' Only a Move removes the original entry; any other result leaves the source list
                ' unchanged.
                If dropEffect = DragDropEffects.Move Then

                    Select Case intNOtapisEnCoursPendantDrag
                        Case 1 'On derdag sur Listebox1

                            Select Case True

                                ' Dropped in the same list at or after the source, or at the end:
                                ' the copy went in behind the original, so the original keeps its
                                ' index. Example: dragging entry 1 to drop index 3 inserts at 3,
                                ' and entry 1 is still at 1.
                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1) ' végavant ou fin de Tap
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)

                                ' Dropped in the same list before the source: the insert shifted
                                ' the original down one place. Example: dragging entry 4 to drop
                                ' index 1 inserts at 1, and the original is now at 5.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop ' végarrière
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)

                            End Select

                        ' The entry went into the other list, so the original is still at its
                        ' index here.
                        Case Else 'Sinon on derdag dans le listbox2
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)

                    End Select

                    RecalcTapisXint()
                    ' Selects the entry just before the removed position, or the first entry when
                    ' the removed one was first. This comes after RecalcTapisXint because that
                    ' call clears the selection.
                    If indexOfItemUnderMouseToDrag > 0 Then
                        ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                    Else
                        If ListeTapis1.Items.Count > 0 Then
                            ListeTapis1.SelectedIndex = 0
                        End If
                    End If
                End If
                If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                ' Without a move, the arrays and labels are still refreshed, since the other
                ' list's DragDrop may have changed them.
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        ' Only string data is accepted, which is what the lists' MouseMove handlers drag.
        If Not (e.Data.GetDataPresent(GetType(System.String))) Then
            e.Effect = DragDropEffects.None
        Else
            ' The lists offer All Or Link, which includes Move, so drags between them always show
            ' Move; DragDrop acts only on Move or Copy.
            If ((e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move) Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
            ' Get the index of the item the mouse is below.
            indexOfItemUnderMouseToDrop = Me.ListeTapis1.IndexFromPoint(ListeTapis1.PointToClient(New Point(e.X, e.Y)))
            ' Recorded so the source's MouseMove can tell a drop in this list from a drop in the
            ' other one.
            intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
        End If
    End Sub

    Private Sub ListeTapis1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            If ((e.Effect = DragDropEffects.Copy) Or (e.Effect = DragDropEffects.Move)) Then
                ' -1 means the pointer was past the last entry, so the item is appended.
                If Not (indexOfItemUnderMouseToDrop = -1) Then
                    ' Insert the item.
                    ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ' Add the item at the end of the list.
                    ListeTapis1.Items.Add(item)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)

        If (Not (lb Is Nothing)) Then
            Dim f As Form = lb.FindForm()

            ' Cancels the drag when the adjusted cursor leaves the form's desktop bounds on either
            ' axis; no drop then happens here and the dragged entry stays in its list.
            If ((((MousePosition.X - screenOffset.X) < f.DesktopBounds.Left) Or ((MousePosition.X - screenOffset.X) > f.DesktopBounds.Right)) Or (((MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top) Or ((MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom))) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    Private Sub ListeTapis2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub ListeTapis2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove
        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) _
            AndAlso ((dragBoxFromMouseDown <> Rectangle.Empty) And Not (dragBoxFromMouseDown.Contains(e.X, e.Y))) Then
            Try
                MyNormalCursor = New Cursor("3dwarro.cur")

                MyNoDropCursor = New Cursor("3dwno.cur")
            Catch
            Finally
                ' Same drag handling as the first list, with 2 as this list's own number in the
                ' Select Case below.
                screenOffset = SystemInformation.WorkingArea.Location

                Dim dropEffect As DragDropEffects = ListeTapis2.DoDragDrop(ListeTapis2.Items(indexOfItemUnderMouseToDrag), DragDropEffects.All Or DragDropEffects.Link)

                If dropEffect = DragDropEffects.Move Then

                    Select Case intNOtapisEnCoursPendantDrag
                        Case 2 'On derdag sur Listebox2

                            Select Case True

                                ' Same index reasoning as the first list: a later or end drop
                                ' leaves the original in place, while an earlier drop shifts it by
                                ' one.
                                Case (indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop) Or (indexOfItemUnderMouseToDrop = -1) ' végavant ou fin de Tap
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)

                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop ' végarrière
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)

                            End Select

                        Case Else 'Sinon on derdag dans le listbox1
                            ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)

                    End Select

                    RecalcTapisXint()
                    If indexOfItemUnderMouseToDrag > 0 Then
                        ListeTapis2.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                    Else
                        If ListeTapis2.Items.Count > 0 Then
                            ListeTapis2.SelectedIndex = 0
                        End If
                    End If
                End If
                If Not (MyNormalCursor Is Nothing) Then MyNormalCursor.Dispose()
                If Not (MyNoDropCursor Is Nothing) Then MyNoDropCursor.Dispose()
                If dropEffect <> DragDropEffects.Move Then RecalcTapisXint()
            End Try
        End If
    End Sub

    Private Sub ListeTapis2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver
        If Not (e.Data.GetDataPresent(GetType(System.String))) Then
            e.Effect = DragDropEffects.None
        Else
            If ((e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move) Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
            ' Get the index of the item the mouse is below.
            indexOfItemUnderMouseToDrop = Me.ListeTapis2.IndexFromPoint(ListeTapis2.PointToClient(New Point(e.X, e.Y)))
            ' Read by the source's MouseMove after the drop to choose which index to remove.
            intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt
        End If
    End Sub

    Private Sub ListeTapis2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim item As Object = e.Data.GetData(GetType(System.String))
            If ((e.Effect = DragDropEffects.Copy) Or (e.Effect = DragDropEffects.Move)) Then
                If Not (indexOfItemUnderMouseToDrop = -1) Then
                    ' Insert the item.
                    ListeTapis2.Items.Insert(indexOfItemUnderMouseToDrop, item)
                    RecalcTapisXint()
                Else
                    ' Add the item at the end of the list.
                    ListeTapis2.Items.Add(item)
                    ' Refreshes TabTapis1 and TabTapis2 and both totals after the insert.
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub

    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag
        Dim lb As ListBox = CType(sender, ListBox)

        If (Not (lb Is Nothing)) Then
            Dim f As Form = lb.FindForm()

            ' Cancels the drag once the adjusted cursor is outside the form, as for the first
            ' list.
            If ((((MousePosition.X - screenOffset.X) < f.DesktopBounds.Left) Or ((MousePosition.X - screenOffset.X) > f.DesktopBounds.Right)) Or (((MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top) Or ((MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom))) Then
                e.Action = DragAction.Cancel
            End If
        End If
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Code permettant les échanges de têtes sur les LabelCH X '
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub FormRepart2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ControlLabelTemp = Me.Label1
        ' Captured before any label is clicked, so it is the unselected colour used in
        ' Label1_Click.
        CoulStrltextTapis = Me.Label1.BackColor

        If Langue = "FR" Then
            ButtonOK.Text = "Visualiser"
            ButtonRéinit.Text = "Réinit"
            ButtonRet.Text = "Retour"
            ButtonHelp.Text = "Aide"
            ' strTapx starts every label text, and the later parsing of the digit before "="
            ' depends on it.
            strTapx = "Tapis "
        Else
            ButtonOK.Text = "Print preview"
            ButtonRéinit.Text = "Reset"
            ButtonRet.Text = "Back"
            ButtonHelp.Text = "Help"
            strTapx = "Mat "
        End If

        MiseEnPlaceDesSauvegardesSurDisque(Me)

        Dim intTps As Integer
        Dim i As Integer
        ' Calcul du temps cumlé du tapis 1 de la phase précédente
        intTps = 0
        ' Sums each entry's minutes for the first list; strTpsShortMinToHm formats the total.
        For i = 0 To UBound(TabTapis1)
            intTps = intTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(i))
        Next i
        ' The text has the form "Tapis 1 = ..." and the digit two characters before "=" is read
        ' back later. Example: in "Tapis 1 = ...", "=" is at position 9, so Mid at 7 returns "1";
        ' with "Mat 1 = ...", "=" is at 7 and Mid at 5 gives "1".
        Label1.Text = strTapx + "1 = " + strTpsShortMinToHm(intTps)
        ListeTapis1.Items.AddRange(TabTapis1)

        ' Calcul du temps cumlé du tapis 2 de la phase précédente
        intTps = 0
        For i = 0 To UBound(TabTapis2)
            intTps = intTps + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(i))
        Next i
        Label2.Text = strTapx + "2 = " + strTpsShortMinToHm(intTps)
        ListeTapis2.Items.AddRange(TabTapis2)

    End Sub


    'Code permettant de repasser sur l'affectatio originale
    Private Sub ButtonRéinit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click
        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ' A saved list is restored only when it has an element and its first element is not
        ' Nothing; otherwise the list stays empty.
        If UBound(TabSave1) > -1 AndAlso Not (TabSave1(0) = Nothing) Then
            ListeTapis1.Items.AddRange(TabSave1)
        End If
        If UBound(TabSave2) > -1 AndAlso Not (TabSave2(0) = Nothing) Then
            ListeTapis2.Items.AddRange(TabSave2)
        End If
        ' The labels come from the saved arrays, not from TabTapis1 and TabTapis2.
        Label1.Text = strTapx + "1 = " + strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx + "2 = " + strTempsTotalDeTab(TabSave2)
    End Sub

    'Code permettant un retour à FormRepart1
    Private Sub ButtonRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        ' Called with 2 before saving and closing, as ButtonOK also does before building the
        ' report.
        MàJ_nbx_Tapis(Me, 2)
        saveFich("c:\TestDispatch.txt")
        Me.Close()
    End Sub

    'Code permettant les échanges de têtes sur les LabelCH X Numéro2
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click

        ' Select Case True takes the first true case, so a pending Aqua label wins over the colour
        ' check on the clicked label.
        Select Case True
            Case ControlLabelTemp.BackColor = Color.Aqua

                ' Second click: the first label's text and the clicked label's text go to
                ' strIntervertitTêtesC1etC2, then both labels return to the normal colour.
                ' Clicking the Aqua label itself passes the same text twice.
                strIntervertitTêtesC1etC2(ControlLabelTemp.Text, CType(sender, Label).Text)

                ControlLabelTemp.BackColor = CoulStrltextTapis
                CType(sender, Label).BackColor = CoulStrltextTapis

            Case CType(sender, Label).BackColor = CoulStrltextTapis
                ' First click on an unselected label marks it Aqua and remembers it for the next
                ' click.
                ControlLabelTemp = CType(sender, Label)
                CType(sender, Label).BackColor = Color.Aqua
        End Select

    End Sub

    'Sub permettant de recalculer les temps des tapis1&2 ainsi que les tableaux de stockage
    Private Sub RecalcTapisXint()
        Dim ct As New Control

        Dim i As Integer
        Dim TabTempBis() As String
        Dim TabTemp() As String
        ' Recalcul du temps du tapis 1
        Dim intTps As Integer = 0
        ' Transfert de la ListeTapis dans le tableau Tapis 1

        ReDim TabTapis1(0)
        For i = 0 To ListeTapis1.Items.Count - 1
            ' Grows the array one slot per entry, so three entries give indices 0 to 2.
            ReDim Preserve TabTapis1(i)
            TabTapis1(i) = ListeTapis1.Items(i).ToString
        Next i
        ReDim TabTapis2(0)
        ' Transfert de la ListeTapis dans le tableau Tapis 2
        For i = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(i)
            TabTapis2(i) = ListeTapis2.Items(i).ToString
        Next i

        ' Sized UBound + 1 so the copy holds every entry of TabTapis1; the sum below runs over
        ' this copy.
        TabTempBis = New String(UBound(TabTapis1) + 1) {}
        System.Array.Copy(TabTapis1, TabTempBis, UBound(TabTapis1) + 1)

        ' Calcul du temps du tapis 1
        For i = 0 To UBound(TabTempBis)
            intTps = intTps + strRetourneTpsDeTableauChEnIntMinutes(TabTempBis(i))
        Next i
        ' Keeps the digit two characters before "=" and replaces the total, so the label format
        ' set on load must not change.
        Label1.Text = strTapx + Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) + " = " + strTpsShortMinToHm(intTps)

        ' Calcul du temps du tapis 2
        intTps = 0
        ReDim TabTemp(UBound(TabTapis2))

        System.Array.Copy(TabTapis2, TabTemp, UBound(TabTapis2) + 1)

        For i = 0 To UBound(TabTemp)
            intTps = intTps + strRetourneTpsDeTableauChEnIntMinutes(TabTemp(i))
        Next i
        Label2.Text = strTapx + Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) + " = " + strTpsShortMinToHm(intTps)

        ' Callers that want a selection, such as the MouseMove handlers, set it after this call.
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
    End Sub

    'Ajout du code permettant de faire passer les infos relatives aux tapis dans FormRepart2 sous le rpt version 2
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        'Mise à blanc de 2 var d'enr reporting
        Met_vide_dansTB(TabEnr1de2)
        ' Array.Copy below needs TabEnr1de2 and TabEnr2de2 to be at least as long as the source
        ' arrays; otherwise it throws.
        Met_vide_dansTB(TabEnr2de2)
        'incrémentation de ces 2 dernières avec les TabTapis
        System.Array.Copy(TabTapis1, TabEnr1de2, TabTapis1.Length)
        System.Array.Copy(TabTapis2, TabEnr2de2, TabTapis2.Length)

        Dim rpt As ReportDocument
        Dim frmPrevisu As Form2

        MàJ_nbx_Tapis(Me, 2)

        rpt = New Rept2
        frmPrevisu = New Form2

        ' The report must contain a text object named TextTitre, which receives the competition
        ' title.
        Dim txtTitre As TextObject = rpt.ReportDefinition.ReportObjects("TextTitre")
        txtTitre.Text = TitreDeLaCompétition

        Dim i As Integer

        ' Intro des équipes
        Dim strTapis1 As String = Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1)
        Dim strTapis2 As String = Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1)
        MetChDansItem(strTapis1, 2, rpt)
        MetChDansItem(strTapis2, 3, rpt)

        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis1)), 26, rpt)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis2)), 27, rpt)

        ' Transfert dans le rapport
        Dim intTapis As Integer

        ' Report item numbers taken in pairs per row, head then tail: row i uses entries 2i and
        ' 2i+1. Example: i = 3 gives positions 6 and 7, which are items 10 and 19 for the first
        ' list and 11 and 20 for the second.
        Dim intLnTap1() As Integer = {4, 5, 6, 7, 8, 9, 10, 19, 23, 22}
        Dim intLcTap2() As Integer = {17, 16, 15, 14, 13, 12, 11, 20, 24, 25}

        ' Only the first five entries of each list reach the report; any further entries are not
        ' shown.
        For i = 0 To 4
            intTapis = i * 2
            Dim intTapisBis As Integer = i * 2 + 1

            ' Remplissage Tableau 1
            If UBound(TabTapis1) > i - 1 Then
                MetChDansItem(strTêteSeule(TabTapis1(i)), intLnTap1(intTapis), rpt)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(i)), intLnTap1(intTapisBis), rpt)

            Else
                MetChDansItem("", intLnTap1(intTapis), rpt)
                MetChDansItem("", intLnTap1(intTapisBis), rpt)
            End If
            ' Remplissage Tableau 2
            If UBound(TabTapis2) > i - 1 Then
                MetChDansItem(strTêteSeule(TabTapis2(i)), intLcTap2(intTapis), rpt)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(i)), intLcTap2(intTapisBis), rpt)
            Else
                MetChDansItem("", intLcTap2(intTapis), rpt)
                MetChDansItem("", intLcTap2(intTapisBis), rpt)
            End If

        Next i
        frmPrevisu.CrystalReportViewer1.ReportSource = rpt

        'ouverture de la feuille de Report
        frmPrevisu.ShowDialog()
        frmPrevisu.Dispose()
    End Sub

    'Fermeture du code permettant de faire fonctionner l'appuit de certaines touches sur les tapis
    Private Sub ListeTapis2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListeTapis2.KeyUp

    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim frmAide As New FormAide
        ' The form is hidden while the modal help is open and shown again when it closes.
        Me.Hide()
        frmAide.ShowDialog()
        Me.Show()
        frmAide.Dispose()
    End Sub


    Private Sub ListeTapis1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseDown
        ' Both lists share one mouse-down routine and differ only in the list and its number.
        ListeTapisX_MouseDown(ListeTapis1, e, 1)
    End Sub

    Private Sub ListeTapis2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseDown
        ListeTapisX_MouseDown(ListeTapis2, e, 2)
    End Sub

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ' Passes the drag fields, the right-click state and Tab1 and Tab2 to ClicSurUnTapis, along
        ' with RecalcTapisXint as a callback that ClicSurUnTapis can invoke.
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
