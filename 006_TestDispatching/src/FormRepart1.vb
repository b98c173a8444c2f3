' Lets the user reorder the entries of one mat list by dragging, reset it, swap label text by
' clicking, and print it through a report viewer. The drag runs in order: MouseDown records the
' pressed entry and a small box around the point, MouseMove starts DoDragDrop once the mouse
' leaves that box, DragOver records the target index, DragDrop inserts the copy, and MouseMove
' then removes the original. Load fills the list from TabTapis1 and keeps a snapshot in TabSave1,
' which Reset restores. The print button builds a Rept1 report from TabTapis1 and shows it
' modally.
Option Strict On
Public Class FormRepart1
    ''' <summary>
    ''' Set by MouseDown and read after DoDragDrop returns, so it still names the original entry's
    ''' position from before the copy was inserted.
    ''' </summary>
    Private indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' Written by DragOver on every move over the list; ListBox.NoMatches when the pointer is below
    ''' the last entry, which makes DragDrop append.
    ''' </summary>
    Private indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' Rectangle.Empty means no drag may start: it is cleared on every MouseDown and MouseUp and
    ''' set only when the left button goes down on an entry.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Working-area origin captured when a drag starts; QueryContinueDrag subtracts it from the
    ''' cursor position before comparing with the form bounds.
    ''' </summary>
    Private screenOffset As Point
    Private MyNoDropCursor As System.Windows.Forms.Cursor
    Private MyNormalCursor As System.Windows.Forms.Cursor
    Dim Tab1() As String
    Dim Tab2() As String
    Dim TabTemp() As String
    Dim TabTempBis() As String
    Dim ClicD As Boolean = False, TransfertDroitEnCours As Boolean = False
    Dim CtrlSourceDeClicDroitOrigine As ListBox
    Dim TexteTempDeLabelTapis As String = ""
    Dim ControlLabelTemp As Label
    Dim CoulStrltextTapis As System.Drawing.Color
    Dim strTapx As String

    Public Sub New()
        InitializeComponent()
        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
    End Sub

    Private Sub ListeTapis1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) _
Handles ListeTapis1.MouseUp

        ' Releasing the button inside the box cancels the pending drag, so a plain click never
        ' starts one.
        dragBoxFromMouseDown = Rectangle.Empty

    End Sub

    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) _
    Handles ListeTapis1.MouseMove

        If CBool((e.Button And MouseButtons.Left) = MouseButtons.Left) Then

            If (Not (dragBoxFromMouseDown = Rectangle.Empty) _
                            And (Not dragBoxFromMouseDown.Contains _
                            (e.X, e.Y))) Then

                Dim dropEffect As System.Windows.Forms.DragDropEffects

                Try

                    ' The cursor files are loaded relative to the current directory; any failure
                    ' is swallowed so the drag still starts, and the Finally block handles
                    ' whichever cursors were created.
                    MyNormalCursor = New System.Windows.Forms.Cursor("3dwarro.cur")
                    MyNoDropCursor = New System.Windows.Forms.Cursor("3dwno.cur")

                Catch

                Finally

                    screenOffset = _
                    SystemInformation.WorkingArea.Location


                    ' Blocks until the drop ends, so DragDrop has already run by the time the
                    ' effect comes back.
                    dropEffect = ListeTapis1.DoDragDrop(ListeTapis1. _
                                Items(indexOfItemUnderMouseToDrag), _
                                System.Windows.Forms.DragDropEffects.Copy Or System.Windows.Forms.DragDropEffects.Move Or _
                                System.Windows.Forms.DragDropEffects.Link Or System.Windows.Forms.DragDropEffects.Scroll)

                    ' Example: dragging entry 3 onto entry 1 inserts the copy at 1, the original
                    ' moves to 4 and RemoveAt(4) deletes it; dropping on entry 5 leaves the
                    ' original at 3. Dropping on entry 3 itself deletes the copy just inserted
                    ' there, which has the same text, so the list comes back unchanged.
                    If dropEffect = Windows.Forms.DragDropEffects.Move Then
                        ' DoDragDrop only returns after the DragDrop handler has already inserted
                        ' the dropped copy, so the list holds both the copy and the original at
                        ' this point. A copy inserted above the original pushes it down one place.
                        If indexOfItemUnderMouseToDrop <> ListBox.NoMatches AndAlso indexOfItemUnderMouseToDrop < indexOfItemUnderMouseToDrag Then
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                        Else
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                        End If
                        ' Selects the entry just above the original's old position, or the first
                        ' entry when the dragged one was at the top.
                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        ElseIf ListeTapis1.Items.Count > 0 Then
                            ListeTapis1.SelectedIndex = 0
                            'Else nothing to select
                        End If

                    End If
                    ' Both cursors are disposed after every drag and are recreated by the next
                    ' one.
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()

                    End If
                End Try

            End If
        End If
    End Sub

    Private Sub ListeTapis1_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListeTapis1.DragOver

        ' Only string data is accepted, and only Move is ever granted, so within this form
        ' DragDrop sees Move or nothing.
        If Not e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.None
        Else
            If (e.AllowedEffect And DragDropEffects.Move) = _
                        DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
            ' The drop index is updated only for string data; e.X and e.Y are screen coordinates,
            ' hence the conversion to list coordinates.
            indexOfItemUnderMouseToDrop = ListeTapis1.IndexFromPoint( _
                Me.ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        End If

    End Sub

    Private Sub ListeTapis1_DragDrop _
    (ByVal sender As Object, ByVal e As DragEventArgs) Handles ListeTapis1.DragDrop

        If e.Data.GetDataPresent(GetType(System.String)) Then

            Dim objFromDragDrop As Object = _
                e.Data.GetData(GetType(System.String))


            If e.Effect = DragDropEffects.Copy Or
                e.Effect = DragDropEffects.Move Then

                'Insert the item in the specified location.
                If (indexOfItemUnderMouseToDrop <> ListBox.NoMatches) Then
                    ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, objFromDragDrop)
                Else
                    ' Insert the item in the last position.
                    ListeTapis1.Items.Add(objFromDragDrop)
                End If

            End If
        End If
    End Sub


    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As Object, _
    ByVal e As QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag

        ' The drag is cancelled as soon as the shifted cursor leaves the form's desktop rectangle;
        ' with the working area at the screen origin the offset is zero and the raw cursor
        ' position is compared.
        Dim lb As ListBox = DirectCast(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim f As Form = lb.FindForm()

            'Position du curseur par rapport à la position de l'objet

            Dim downPoint As Point = Control.MousePosition
            If downPoint.X - screenOffset.X < f.DesktopBounds.Left Or Control.MousePosition.X - screenOffset.X > f.DesktopBounds.Right Or _
                Control.MousePosition.Y - screenOffset.Y < f.DesktopBounds.Top Or Control.MousePosition.Y - screenOffset.Y > f.DesktopBounds.Bottom Then

                e.Action = DragAction.Cancel
            End If

        End If

    End Sub

    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As Object, _
    ByVal e As QueryContinueDragEventArgs)
        ' Same bounds test as the first list's handler; it is not attached with Handles in this
        ' class.
        Dim lb As ListBox = DirectCast(sender, ListBox)
        If Not (lb Is Nothing) Then
            Dim f As Form = lb.FindForm()
            'Position du curseur par rapport à la position de l'objet

            Dim downPoint As Point = Control.MousePosition
            If downPoint.X - screenOffset.X < f.DesktopBounds.Left Or Control.MousePosition.X - screenOffset.X > f.DesktopBounds.Right Or _
                Control.MousePosition.Y - screenOffset.Y < f.DesktopBounds.Top Or Control.MousePosition.Y - screenOffset.Y > f.DesktopBounds.Bottom Then

                e.Action = DragAction.Cancel
            End If

        End If

    End Sub

    Private Sub FormRepart1_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Put the control used like a label temporarirly in this control
        ControlLabelTemp = Me.Label1
        ' The label's starting colour is the "not selected" state that Label1_Click compares
        ' against and restores.
        CoulStrltextTapis = Me.Label1.BackColor

        Dim z, TotalMinutes As Integer
        ' Any value of Langue other than "FR" gives the English captions.
        Select Case Langue
            Case "FR"
                Me.ButtonOK.Text = "Visualiser"
                Me.ButtonRéinit.Text = "Réinit"
                Me.ButtonRet.Text = "Retour"
                strTapx = "Tapis "
            Case Else
                Me.ButtonOK.Text = "Print preview"
                Me.ButtonRéinit.Text = "Reset"
                Me.ButtonRet.Text = "Back"
                strTapx = "Mat "
        End Select

        TotalMinutes = 0
        ' Sums the minutes that strRetourneTpsDeTableauChEnIntMinutes returns for each TabTapis1
        ' entry and shows the total, converted through CShort, in the label.
        For z = 0 To UBound(TabTapis1)
            TotalMinutes += strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(z))
        Next
        Me.Label1.Text = strTapx & "1 = " & strTpsShortMinToHm(CShort(TotalMinutes))
        Me.ListeTapis1.Items.AddRange(TabTapis1)

        ' Starts as a one-element array holding Nothing, so an empty list leaves TabSave1(0)
        ' Nothing, which Reset checks before restoring.
        TabSave1 = New String(0) {}
        For z = 0 To ListeTapis1.Items.Count - 1
            ReDim Preserve TabSave1(z)
            TabSave1(z) = ListeTapis1.Items(z).ToString
        Next
    End Sub

    Private Sub ButtonRéinit_Click(sender As Object, e As EventArgs) Handles ButtonRéinit.Click
        Me.ListeTapis1.Items.Clear()   ' efface les éléments de la gauche
        'Réintégration de la liste de départ:
        If UBound(TabSave1) > -1 AndAlso TabSave1(0) <> Nothing Then
            Me.ListeTapis1.Items.AddRange(TabSave1)
        End If
        Me.Label1.Text = strTapx & "1 = " & strTempsTotalDeTab(TabSave1)
    End Sub

    Private Sub ButtonRet_Click(sender As Object, e As EventArgs) Handles ButtonRet.Click
        Me.Close()
    End Sub


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        'Ces 2 conditions sont incompatibles
        Dim Cpt As Boolean = True
        Dim TexteTemp As String
        ' Second click: when the stored label is marked Aqua and holds text, the texts of the
        ' clicked label and the stored one are exchanged, both colours return to normal and the
        ' pending text is cleared.
        If Cpt = CBool((ControlLabelTemp.BackColor = Color.Aqua And Trim(TexteTempDeLabelTapis) <> "")) Then
            TexteTemp = CType(sender, Label).Text
            CType(sender, Label).Text = TexteTempDeLabelTapis
            ControlLabelTemp.Text = TexteTemp
            ControlLabelTemp.BackColor = CoulStrltextTapis
            CType(sender, Label).BackColor = CoulStrltextTapis
            TexteTemp = ""
            TexteTempDeLabelTapis = ""
        ElseIf Cpt = CBool((CType(sender, Label).BackColor = CoulStrltextTapis And Trim(TexteTempDeLabelTapis) = "")) Then
            'Ici: un seul des 2 bouts de labels peut être traité
            ControlLabelTemp = CType(sender, Label)
            TexteTempDeLabelTapis = CType(sender, Label).Text
            CType(sender, Label).BackColor = Color.Aqua
        End If
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Dim frm2rept1 As Form2
        Dim numarticle As Integer
        Dim NomDeLaFeuilleDeCalcul As String
        Dim rep1sh As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim ListeItemRepSh As Integer()
        Dim TxtObjSh As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim IndxSuppart, IndxHTDebTapis As Integer
        ' TabEnr1de1 is emptied before TabTapis1 is copied into it, so no entries from an earlier
        ' copy remain past the copied length.
        Met_vide_dansTB(TabEnr1de1)
        Array.Copy(TabTapis1, TabEnr1de1, TabTapis1.Length)
        MàJ_nbx_Tapis(Me, 1)

        rep1sh = New Rept1
        frm2rept1 = New Form2

        'Accès Rept1, TextTitre
        TxtObjSh = CType(rep1sh.ReportDefinition.ReportObjects("TextTitre"), CrystalDecisions.CrystalReports.Engine.TextObject)
        'Affectation d'un texte à cet objet:
        TxtObjSh.Text = TitreDeLaCompétition
        'Affectation à l'objet du texte présent (Tap et n°)
        NomDeLaFeuilleDeCalcul = Mid(Me.Label1.Text, InStr(Me.Label1.Text, "=") - 2, 1)

        MetChDansItem(NomDeLaFeuilleDeCalcul, 1, rep1sh)
        '11/10-Temps total du tapis
        MetChDansItem(strTpsShortMinToHm(CShort(intSommeDeCeTap(TabTapis1))), 14, rep1sh)
        '---------------------------------------------------------------------
        '----------(Table de conversion table <--> sheet-----------
        ListeItemRepSh = {2, 3, 4, 5, 6, 7, 8, 10, 13, 12, 15, 16, 18, 17, 20, 19}
        For numarticle = 0 To 7 'Max article possible pour un tapis
            IndxHTDebTapis = numarticle * 2
            IndxSuppart = (numarticle * 2) + 1
            ' True when numarticle is at most UBound, meaning the entry exists; the unused slots
            ' are written with empty strings so the report shows nothing there.
            If UBound(TabTapis1) > numarticle - 1 Then
                'Afficher Qes Débutants TrPos .........
                MetChDansItem(strTêteSeule(TabTapis1(numarticle)), ListeItemRepSh(IndxHTDebTapis), rep1sh)
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(numarticle)), ListeItemRepSh(IndxSuppart), rep1sh)
            Else
                'Supprimer Dst Enr2 du Tap:
                MetChDansItem("", ListeItemRepSh(IndxHTDebTapis), rep1sh)
                MetChDansItem("", ListeItemRepSh(IndxSuppart), rep1sh)
            End If
        Next
        ' ShowDialog blocks until the viewer closes, and only then are the form and report
        ' released.
        frm2rept1.CrystalReportViewer1.ReportSource = rep1sh
        frm2rept1.ShowDialog()
        frm2rept1.Dispose()
        rep1sh.Close()
        rep1sh.Dispose()

    End Sub

    Private Sub ButtonHelp_Click(sender As Object, e As EventArgs) Handles ButtonHelp.Click
        Dim FormAide1 As New FormAide()
        ' The form stays hidden while the help window is open modally and reappears afterwards.
        Me.Hide()
        FormAide1.ShowDialog()
        Me.Show()
        FormAide1.Dispose()
    End Sub

    ''' <summary>
    ''' MouseDown du tapis : retient l'entrée sous la souris et la "drag box" autour du point, que
    ''' MouseMove doit quitter pour lancer le glisser-déposer.
    ''' </summary>
    Private Sub ListeTapis1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        indexOfItemUnderMouseToDrag = ListeTapis1.IndexFromPoint(e.X, e.Y)
        dragBoxFromMouseDown = Rectangle.Empty
        ' A drag box is made only for a left press on an actual entry. It has the system drag size
        ' and is centred on the press point, so with a 4×4 size a press at (50,20) gives a box
        ' from (48,18).
        If e.Button = MouseButtons.Left AndAlso indexOfItemUnderMouseToDrag <> ListBox.NoMatches Then
            Dim dragSize As Size = SystemInformation.DragSize
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        End If
    End Sub

End Class
