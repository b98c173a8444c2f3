Public Class FormRepart4
    ''' <summary>
    ''' This is the heading prefix, "Tapis " or "Mat " with its trailing space, set in Load. Every
    ''' heading rewrite uses it, and ButtonOK_Click relies on the resulting
    ''' "&lt;prefix&gt;&lt;digit&gt; = &lt;time&gt;" layout.
    ''' </summary>
    Dim strTapx As String
    ' 1°) Stockage de l'index de l'élément "sous la souris".
    Dim indexOfItemUnderMouseToDrag As Integer
    ''' <summary>
    ''' All four lists share this field. DragOver of the list under the mouse overwrites it, and the
    ''' source list's MouseMove reads it after the drop. -1 means below the last item.
    ''' </summary>
    Dim indexOfItemUnderMouseToDrop As Integer
    ' la "drag box" est un rectangle qui représente la 
    ' distance qui doit exister entre le down et le up de la souris
    ' pour pouvoir déclencher un drag and drop.
    ' La distance minimum peut-être lue dans la clé de registre : 
    ' HKEY_CURRENT_USER\Control Panel\Mouse 
    ' en interrogeant les valeurs : DragHeight et DragWidth
    Dim dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' This is the working-area origin in screen coordinates. It is captured when a drag starts and
    ''' used by QueryContinueDrag.
    ''' </summary>
    Dim screenOffset As Point


    ''' <summary>
    ''' These are created at the start of each drag and disposed when it ends.
    ''' </summary>
    Dim MyNoDropCursor As Cursor
    Dim MyNormalCursor As Cursor

    Dim Tab1() As String
    Dim Tab2() As String
    Dim TabTemp() As String
    Dim TabTempBis() As String
    Dim ClicD As Boolean = False
    Dim TransfertDroitEnCours As Boolean = False
    Dim CtrlSourceDeClicDroitOrigine As ListBox
    Dim TexteTempDeLabelTapis As String = ""
    ''' <summary>
    ''' This holds the heading picked by the first click of a swap. Load points it at Label1, so
    ''' Label1_Click never reads Nothing.
    ''' </summary>
    Dim ControlLabelTemp As Label
    ''' <summary>
    ''' This is the normal heading colour taken from Label1. Aqua marks a heading waiting for its
    ''' swap partner.
    ''' </summary>
    Dim CoulStrltextTapis As Color

    ''' <summary>
    ''' InitializeComponent must come first: until it runs the ListBox fields are Nothing, and
    ''' AddHandler on them would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' These are wired here rather than through Handles. A Handles clause on the same method as
        ' well would run it twice per press.
        AddHandler ListeTapis1.MouseDown, AddressOf ListeTapis1_MouseDown
        AddHandler ListeTapis2.MouseDown, AddressOf ListeTapis2_MouseDown
        AddHandler ListeTapis3.MouseDown, AddressOf ListeTapis3_MouseDown
        AddHandler ListeTapis4.MouseDown, AddressOf ListeTapis4_MouseDown
    End Sub

    Private Sub ListeTapis1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis1.DoubleClick
        Dim intCOURANTDeUnIntervalleDuTapis As Integer
        Dim strInfoTapisCourant, strNOUveauTexteDeLINfodeTapisCOURant As String
        ' -1 means no entry is selected, so there is nothing to halve.
        If ListeTapis1.SelectedIndex < 0 Then Exit Sub
        'On récupère la valeur du temps du DernierIntervalle dans la ListTapis1, en golden minutes soit 1/20ème de seconde
        strInfoTapisCourant = ListeTapis1.Items(ListeTapis1.SelectedIndex)
        ' The time is the text after ": " (InStr + 2 skips the colon and the space). With no
        ' colon, InStr gives 0 and reading starts at the second character. The first half is the
        ' time divided by two rounded down and the second half the rest, so 45 gives 22 + 23 and
        ' the total is kept.
        intCOURANTDeUnIntervalleDuTapis = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strInfoTapisCourant, InStr(strInfoTapisCourant, ":") + 2, Len(strInfoTapisCourant))))
        strNOUveauTexteDeLINfodeTapisCOURant = ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis \ 2)
        ' The selected entry is replaced in place by the first half.
        ListeTapis1.Items(ListeTapis1.SelectedIndex) = "(1) " & strNOUveauTexteDeLINfodeTapisCOURant
        ' The second half is appended at the end of the list, not next to the first. It is built
        ' again from the original text, so it matches the first half apart from the prefix and,
        ' for an odd time, one unit.
        ListeTapis1.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis - intCOURANTDeUnIntervalleDuTapis \ 2))
        ' This rebuilds TabTapis1 and the heading totals and clears the selection.
        RecalcTapisXint()
    End Sub
    Private Sub ListeTapis2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis2.DoubleClick
        Dim intCOURANTDeUnIntervalleDuTapis As Integer
        Dim strInfoTapisCourant, strNOUveauTexteDeLINfodeTapisCOURant As String
        If ListeTapis2.SelectedIndex < 0 Then Exit Sub
        'On récupère la valeur du temps du DernierIntervalle dans la ListTapis2, en golden minutes soit 1/20ème de seconde
        strInfoTapisCourant = ListeTapis2.Items(ListeTapis2.SelectedIndex)
        ' Same split as mat 1: after ": ", halved, the second half taking any odd unit.
        intCOURANTDeUnIntervalleDuTapis = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strInfoTapisCourant, InStr(strInfoTapisCourant, ":") + 2, Len(strInfoTapisCourant))))
        strNOUveauTexteDeLINfodeTapisCOURant = ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis \ 2)
        ListeTapis2.Items(ListeTapis2.SelectedIndex) = "(1) " & strNOUveauTexteDeLINfodeTapisCOURant
        ' The second half goes to the end of ListeTapis2.
        ListeTapis2.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis - intCOURANTDeUnIntervalleDuTapis \ 2))
        RecalcTapisXint()
    End Sub
    Private Sub ListeTapis3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis3.DoubleClick
        Dim intCOURANTDeUnIntervalleDuTapis As Integer
        Dim strInfoTapisCourant, strNOUveauTexteDeLINfodeTapisCOURant As String
        If ListeTapis3.SelectedIndex < 0 Then Exit Sub
        'On récupère la valeur du temps du DernierIntervalle dans la ListTapis3, en golden minutes soit 1/20ème de seconde
        strInfoTapisCourant = ListeTapis3.Items(ListeTapis3.SelectedIndex)
        ' Same split as mat 1: after ": ", halved, the second half taking any odd unit.
        intCOURANTDeUnIntervalleDuTapis = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strInfoTapisCourant, InStr(strInfoTapisCourant, ":") + 2, Len(strInfoTapisCourant))))
        strNOUveauTexteDeLINfodeTapisCOURant = ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis \ 2)
        ListeTapis3.Items(ListeTapis3.SelectedIndex) = "(1) " & strNOUveauTexteDeLINfodeTapisCOURant
        ' The second half goes to the end of ListeTapis3.
        ListeTapis3.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis - intCOURANTDeUnIntervalleDuTapis \ 2))
        RecalcTapisXint()
    End Sub
    Private Sub ListeTapis4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListeTapis4.DoubleClick
        Dim intCOURANTDeUnIntervalleDuTapis As Integer
        Dim strInfoTapisCourant, strNOUveauTexteDeLINfodeTapisCOURant As String
        If ListeTapis4.SelectedIndex < 0 Then Exit Sub
        'On récupère la valeur du temps du DernierIntervalle dans la ListTapis4, en golden minutes soit 1/20ème de seconde
        strInfoTapisCourant = ListeTapis4.Items(ListeTapis4.SelectedIndex)
        ' Same split as mat 1: after ": ", halved, the second half taking any odd unit.
        intCOURANTDeUnIntervalleDuTapis = CInt(strRetourneTpsDeChEnIntMinutes(Mid(strInfoTapisCourant, InStr(strInfoTapisCourant, ":") + 2, Len(strInfoTapisCourant))))
        strNOUveauTexteDeLINfodeTapisCOURant = ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis \ 2)
        ListeTapis4.Items(ListeTapis4.SelectedIndex) = "(1) " & strNOUveauTexteDeLINfodeTapisCOURant
        ' The second half goes to the end of ListeTapis4.
        ListeTapis4.Items.Add("(2) " & ChangeTempsDansStrCH1avecIntTps(strInfoTapisCourant, intCOURANTDeUnIntervalleDuTapis - intCOURANTDeUnIntervalleDuTapis \ 2))
        RecalcTapisXint()
    End Sub
    Private Sub ListeTapis1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseUp
        ' Reinitialise le dragBoxFromMouseDown à un rectangle Empty.
        ' Permet d'éviter l'apparition d'un drag-drop alors que l'on veut juste cliquer
        ' ou double-cliquer ...
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    Private Sub ListeTapis1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis1.MouseMove
        ' si le MouseMove est produit avec le bouton gauche de la souris enfoncé...
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            ' comparaison entre :
            ' 1°) la position actuelle de la souris
            ' 2°) la position du point contenu par le rectangle
            ' attention : la boite doit être déjà avoir été initialisée par un MouseDown...
            If (dragBoxFromMouseDown <> Rectangle.Empty) And _
              (Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                ' The drag is started from Finally so that a missing or unreadable cursor file,
                ' whose exception the empty Catch swallows, does not stop it. The file names are
                ' relative, so they resolve against the current working directory.
                Try
                    ' on prend la cursor en dur dans le répertoire win2k/cursor 
                    ' on pourrait aussi utiliser les cursors de la librairie, 
                    ' voir des cursors animés (*.ani)
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    ' on récupère la position de l'écran de travail
                    ' par exemple : X=0 et Y=32
                    screenOffset = SystemInformation.WorkingArea.Location


                    Dim returnEffect As DragDropEffects
                    ' DoDragDrop does not return until the drop is over. By then the target's
                    ' DragOver has set indexOfItemUnderMouseToDrop and its DragDrop has inserted
                    ' the text. indexOfItemUnderMouseToDrag must still point at the pressed item,
                    ' or Items() throws.
                    returnEffect = ListeTapis1.DoDragDrop(ListeTapis1.Items(indexOfItemUnderMouseToDrag), _
                                  DragDropEffects.Copy Or DragDropEffects.Move Or _
                                  DragDropEffects.Link Or DragDropEffects.Scroll)

                    'on coupe
                    If returnEffect = DragDropEffects.Move Then

                        ' Only when intNOtapisEnCoursPendantDrag is 1 is the insertion treated as
                        ' made in this same list, where it may have shifted the original.
                        If intNOtapisEnCoursPendantDrag = 1 Then

                            Select Case True
                                ' Select Case True runs the first case that is true. By now
                                ' DoDragDrop has returned, so the copy is already inserted.
                                ' Dragging index 1 down to index 4 inserts at 4 and leaves the
                                ' original at 1. Dropping below the last item (-1) appends, so the
                                ' original also stays where it was. The explicit -1 test matters:
                                ' any index is greater than -1, so without it the next case would
                                ' remove the wrong item.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' Dropping above the original shifts it down by one. Example:
                                ' index 4 dropped on index 1 inserts at 1, the original moves to
                                ' 5, so RemoveAt(5). When both indices are equal, the case above
                                ' removes the freshly inserted copy, which leaves the list as it
                                ' was.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' In this branch the original's index is taken as unchanged by the
                            ' insertion.
                            ListeTapis1.Items.RemoveAt(indexOfItemUnderMouseToDrag)

                        End If
                        RecalcTapisXint()


                        If indexOfItemUnderMouseToDrag > 0 Then
                            ListeTapis1.SelectedIndex = indexOfItemUnderMouseToDrag - 1
                        Else
                            If ListeTapis1.Items.Count > 0 Then
                                ListeTapis1.SelectedIndex = 0
                            End If
                        End If
                    End If
                    'on libère les ressources que l'on a prise pour le drag / drop
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    ' Recalcul intertapis tijdens DandD
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' This runs repeatedly over whichever list is under the mouse. All four lists write the same
    ''' indexOfItemUnderMouseToDrop, so it holds the index from the last list entered. e.X and e.Y
    ''' are screen coordinates, hence PointToClient before IndexFromPoint, which returns
    ''' ListBox.NoMatches (-1) below the last item.
    ''' </summary>
    Private Sub ListeTapis1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragOver
        ' Uniquement les objets de type texte
        If Not e.Data.GetDataPresent(GetType(String)) Then
            ' Only string payloads are accepted, matching the string items of the lists.
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            ' Move is the only effect any of the four lists accepts, so between them a drag ends
            ' in Move or None.
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        ' On cherche à identifier l'index de l'élément sous la souris !
        indexOfItemUnderMouseToDrop = _
          ListeTapis1.IndexFromPoint( _
               ListeTapis1.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 1 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' This only inserts the dragged text. The source's MouseMove removes the original once
    ''' DoDragDrop returns Move.
    ''' </summary>
    Private Sub ListeTapis1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis1.DragDrop
        ' 1°) On vérifie qu'il s'agit bien d'un texte
        If e.Data.GetDataPresent(GetType(String)) Then
            ' 2°) On récupere le texte à déplacer
            ' ( la classe "DataObject" implémente l'interface "IDataObject" )
            Dim obj As Object = e.Data.GetData(GetType(String))
            ' 3°) On controle bien que le drag&drop
            ' correspond à un mouvement de type copy ou move
            If e.Effect = DragDropEffects.Copy Or _
               e.Effect = DragDropEffects.Move Then
                ' 4°) On affiche le texte à son nouvel emplacement
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ' Insert pushes the item at this index and those after it down by one, which
                    ' the source's MouseMove accounts for.
                    ListeTapis1.Items.Insert(indexOfItemUnderMouseToDrop, obj)
                    RecalcTapisXint()
                Else
                    ' s'il s'agit d'un Drop au delà du dernier indice, alors on ajoute
                    ' l'élément dans la listBox
                    ListeTapis1.Items.Add(obj)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' This fires repeatedly on the list the drag started from. MousePosition is in screen
    ''' coordinates and DesktopBounds is relative to the working area, so screenOffset, taken when
    ''' the drag started, is subtracted first. Example: with the working area at Y = 32, a mouse at
    ''' screen Y = 100 is compared as 68.
    ''' </summary>
    Private Sub ListeTapis1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis1.QueryContinueDrag
        ' on vérifie bien qu'il s'agit d'un objet ListBox
        ' autrement dit, et si on lance des opérations de DragDrop depuis
        ' l'extérieur, le code ne produit pas d'erreurs.
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not myListBox Is Nothing Then
            ' 1°) on identifie le Form associé à notre Control ListBox...
            Dim myForm As Form = myListBox.FindForm()
            ' 2°) on considére que le drag est annulé si la position 
            ' de la souris est à l'extérieur du Form...
            ' s'il s'agit bien du même Form
            If Not ((Control.MousePosition.X - screenOffset.X) < myForm.DesktopBounds.Left _
                Or (Control.MousePosition.X - screenOffset.X) > myForm.DesktopBounds.Right _
                Or (Control.MousePosition.Y - screenOffset.Y) < myForm.DesktopBounds.Top _
                Or (Control.MousePosition.Y - screenOffset.Y) > myForm.DesktopBounds.Bottom) Then
                ' The mouse is still over the form, so the drag goes on.
                Exit Sub
            End If
            ' Cancelling makes DoDragDrop return None, so the source list keeps its item.
            e.Action = DragAction.Cancel
        End If
    End Sub
    Private Sub ListeTapis2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseUp
        ' Reinitialise le dragBoxFromMouseDown à un rectangle Empty.
        ' Permet d'éviter l'apparition d'un drag-drop alors que l'on veut juste cliquer
        ' ou double-cliquer ...
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    Private Sub ListeTapis2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis2.MouseMove
        ' si le MouseMove est produit avec le bouton gauche de la souris enfoncé...
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            ' comparaison entre :
            ' 1°) la position actuelle de la souris
            ' 2°) la position du point contenu par le rectangle
            ' attention : la boite doit être déjà avoir été initialisée par un MouseDown...
            If (dragBoxFromMouseDown <> Rectangle.Empty) And _
              (Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                    ' on prend la cursor en dur dans le répertoire win2k/cursor 
                    ' on pourrait aussi utiliser les cursors de la librairie, 
                    ' voir des cursors animés (*.ani)
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    ' on récupère la position de l'écran de travail
                    ' par exemple : X=0 et Y=32
                    screenOffset = SystemInformation.WorkingArea.Location


                    Dim returnEffect As DragDropEffects
                    ' As for mat 1: this returns only after the target has inserted the copy.
                    returnEffect = ListeTapis2.DoDragDrop(ListeTapis2.Items(indexOfItemUnderMouseToDrag), _
                                    DragDropEffects.Copy Or DragDropEffects.Move Or _
                                    DragDropEffects.Link Or DragDropEffects.Scroll)

                    'on coupe
                    If returnEffect = DragDropEffects.Move Then

                        If intNOtapisEnCoursPendantDrag = 2 Then

                            Select Case True
                                ' -1 means the copy was appended, so the original did not move.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' The copy was inserted above the original, which now sits one
                                ' lower.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis2.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' In this branch the original's index is taken as unchanged by the
                            ' insertion.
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
                    'on libère les ressources que l'on a prise pour le drag / drop
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    ' Recalcul intertapis tijdens DandD
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' This shares indexOfItemUnderMouseToDrop with the other three lists. -1 below the last item.
    ''' </summary>
    Private Sub ListeTapis2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragOver
        ' Uniquement les objets de type texte
        If Not e.Data.GetDataPresent(GetType(String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move

        Else
            e.Effect = DragDropEffects.None
        End If
        ' On cherche à identifier l'index de l'élément sous la souris !
        indexOfItemUnderMouseToDrop = _
          ListeTapis2.IndexFromPoint( _
               ListeTapis2.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 2 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' This only inserts; the source's MouseMove removes the original.
    ''' </summary>
    Private Sub ListeTapis2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis2.DragDrop
        ' 1°) On vérifie qu'il s'agit bien d'un texte
        If e.Data.GetDataPresent(GetType(String)) Then
            ' 2°) On récupere le texte à déplacer
            ' ( la classe "DataObject" implémente l'interface "IDataObject" )
            Dim obj As Object = e.Data.GetData(GetType(String))
            ' 3°) On controle bien que le drag&drop
            ' correspond à un mouvement de type copy ou move
            If e.Effect = DragDropEffects.Copy Or _
               e.Effect = DragDropEffects.Move Then
                ' 4°) On affiche le texte à son nouvel emplacement
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis2.Items.Insert(indexOfItemUnderMouseToDrop, obj)
                    RecalcTapisXint()
                Else
                    ' s'il s'agit d'un Drop au delà du dernier indice, alors on ajoute
                    ' l'élément dans la listBox
                    ListeTapis2.Items.Add(obj)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' As for mat 1: the mouse is shifted by screenOffset before comparing with DesktopBounds, and
    ''' leaving the form cancels the drag.
    ''' </summary>
    Private Sub ListeTapis2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis2.QueryContinueDrag
        ' on vérifie bien qu'il s'agit d'un objet ListBox
        ' autrement dit, et si on lance des opérations de DragDrop depuis
        ' l'extérieur, le code ne produit pas d'erreurs.
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not myListBox Is Nothing Then
            ' 1°) on identifie le Form associé à notre Control ListBox...
            Dim myForm As Form = myListBox.FindForm()
            ' 2°) on considére que le drag est annulé si la position 
            ' de la souris est à l'extérieur du Form...
            ' s'il s'agit bien du même Form
            If Not ((Control.MousePosition.X - screenOffset.X) < myForm.DesktopBounds.Left _
                Or (Control.MousePosition.X - screenOffset.X) > myForm.DesktopBounds.Right _
                Or (Control.MousePosition.Y - screenOffset.Y) < myForm.DesktopBounds.Top _
                Or (Control.MousePosition.Y - screenOffset.Y) > myForm.DesktopBounds.Bottom) Then
                Exit Sub
            End If
            e.Action = DragAction.Cancel
        End If
    End Sub
    Private Sub ListeTapis3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseUp
        ' Reinitialise le dragBoxFromMouseDown à un rectangle Empty.
        ' Permet d'éviter l'apparition d'un drag-drop alors que l'on veut juste cliquer
        ' ou double-cliquer ...
        dragBoxFromMouseDown = Rectangle.Empty

    End Sub
    Private Sub ListeTapis3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis3.MouseMove
        ' si le MouseMove est produit avec le bouton gauche de la souris enfoncé...
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            ' comparaison entre :
            ' 1°) la position actuelle de la souris
            ' 2°) la position du point contenu par le rectangle
            ' attention : la boite doit être déjà avoir été initialisée par un MouseDown...
            If (dragBoxFromMouseDown <> Rectangle.Empty) And _
              (Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                    ' on prend la cursor en dur dans le répertoire win2k/cursor 
                    ' on pourrait aussi utiliser les cursors de la librairie, 
                    ' voir des cursors animés (*.ani)
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    ' on récupère la position de l'écran de travail
                    ' par exemple : X=0 et Y=32
                    screenOffset = SystemInformation.WorkingArea.Location


                    Dim returnEffect As DragDropEffects
                    ' As for mat 1: this returns only after the target has inserted the copy.
                    returnEffect = ListeTapis3.DoDragDrop(ListeTapis3.Items(indexOfItemUnderMouseToDrag), _
                                    DragDropEffects.Copy Or DragDropEffects.Move Or _
                                    DragDropEffects.Link Or DragDropEffects.Scroll)

                    'on coupe
                    If returnEffect = DragDropEffects.Move Then

                        If intNOtapisEnCoursPendantDrag = 3 Then

                            Select Case True
                                ' -1 means the copy was appended, so the original did not move.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' The copy was inserted above the original, which now sits one
                                ' lower.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis3.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' In this branch the original's index is taken as unchanged by the
                            ' insertion.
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
                    'on libère les ressources que l'on a prise pour le drag / drop
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    ' Recalcul intertapis tijdens DandD
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' This shares indexOfItemUnderMouseToDrop with the other three lists. -1 below the last item.
    ''' </summary>
    Private Sub ListeTapis3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragOver
        ' Uniquement les objets de type texte
        If Not e.Data.GetDataPresent(GetType(String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move

        Else
            e.Effect = DragDropEffects.None
        End If
        ' On cherche à identifier l'index de l'élément sous la souris !
        indexOfItemUnderMouseToDrop = _
          ListeTapis3.IndexFromPoint( _
               ListeTapis3.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 3 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' This only inserts; the source's MouseMove removes the original.
    ''' </summary>
    Private Sub ListeTapis3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis3.DragDrop
        ' 1°) On vérifie qu'il s'agit bien d'un texte
        If e.Data.GetDataPresent(GetType(String)) Then
            ' 2°) On récupere le texte à déplacer
            ' ( la classe "DataObject" implémente l'interface "IDataObject" )
            Dim obj As Object = e.Data.GetData(GetType(String))
            ' 3°) On controle bien que le drag&drop
            ' correspond à un mouvement de type copy ou move
            If e.Effect = DragDropEffects.Copy Or _
               e.Effect = DragDropEffects.Move Then
                ' 4°) On affiche le texte à son nouvel emplacement
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis3.Items.Insert(indexOfItemUnderMouseToDrop, obj)
                    RecalcTapisXint()
                Else
                    ' s'il s'agit d'un Drop au delà du dernier indice, alors on ajoute
                    ' l'élément dans la listBox
                    ListeTapis3.Items.Add(obj)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' As for mat 1: the mouse is shifted by screenOffset before comparing with DesktopBounds, and
    ''' leaving the form cancels the drag.
    ''' </summary>
    Private Sub ListeTapis3_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis3.QueryContinueDrag
        ' on vérifie bien qu'il s'agit d'un objet ListBox
        ' autrement dit, et si on lance des opérations de DragDrop depuis
        ' l'extérieur, le code ne produit pas d'erreurs.
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not myListBox Is Nothing Then
            ' 1°) on identifie le Form associé à notre Control ListBox...
            Dim myForm As Form = myListBox.FindForm()
            ' 2°) on considére que le drag est annulé si la position 
            ' de la souris est à l'extérieur du Form...
            ' s'il s'agit bien du même Form
            If Not ((Control.MousePosition.X - screenOffset.X) < myForm.DesktopBounds.Left _
                Or (Control.MousePosition.X - screenOffset.X) > myForm.DesktopBounds.Right _
                Or (Control.MousePosition.Y - screenOffset.Y) < myForm.DesktopBounds.Top _
                Or (Control.MousePosition.Y - screenOffset.Y) > myForm.DesktopBounds.Bottom) Then
                Exit Sub
            End If
            e.Action = DragAction.Cancel
        End If
    End Sub
    Private Sub ListeTapis4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseUp
        ' Reinitialise le dragBoxFromMouseDown à un rectangle Empty.
        ' Permet d'éviter l'apparition d'un drag-drop alors que l'on veut juste cliquer
        ' ou double-cliquer ...
        dragBoxFromMouseDown = Rectangle.Empty

    End Sub
    Private Sub ListeTapis4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListeTapis4.MouseMove
        ' si le MouseMove est produit avec le bouton gauche de la souris enfoncé...
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            ' comparaison entre :
            ' 1°) la position actuelle de la souris
            ' 2°) la position du point contenu par le rectangle
            ' attention : la boite doit être déjà avoir été initialisée par un MouseDown...
            If (dragBoxFromMouseDown <> Rectangle.Empty) And _
              (Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                    ' on prend la cursor en dur dans le répertoire win2k/cursor 
                    ' on pourrait aussi utiliser les cursors de la librairie, 
                    ' voir des cursors animés (*.ani)
                    MyNormalCursor = New Cursor("3dwarro.cur")
                    MyNoDropCursor = New Cursor("3dwno.cur")
                Catch
                Finally
                    ' on récupère la position de l'écran de travail
                    ' par exemple : X=0 et Y=32
                    screenOffset = SystemInformation.WorkingArea.Location


                    Dim returnEffect As DragDropEffects
                    ' As for mat 1: this returns only after the target has inserted the copy.
                    returnEffect = ListeTapis4.DoDragDrop(ListeTapis4.Items(indexOfItemUnderMouseToDrag), _
                                    DragDropEffects.Copy Or DragDropEffects.Move Or _
                                    DragDropEffects.Link Or DragDropEffects.Scroll)

                    'on coupe
                    If returnEffect = DragDropEffects.Move Then

                        If intNOtapisEnCoursPendantDrag = 4 Then

                            Select Case True
                                ' -1 means the copy was appended, so the original did not move.
                                Case indexOfItemUnderMouseToDrag <= indexOfItemUnderMouseToDrop Or indexOfItemUnderMouseToDrop = -1
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag)
                                ' The copy was inserted above the original, which now sits one
                                ' lower.
                                Case indexOfItemUnderMouseToDrag > indexOfItemUnderMouseToDrop
                                    ListeTapis4.Items.RemoveAt(indexOfItemUnderMouseToDrag + 1)
                            End Select
                        Else
                            ' In this branch the original's index is taken as unchanged by the
                            ' insertion.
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
                    'on libère les ressources que l'on a prise pour le drag / drop
                    If Not (MyNormalCursor Is Nothing) Then
                        MyNormalCursor.Dispose()
                    End If

                    If Not (MyNoDropCursor Is Nothing) Then
                        MyNoDropCursor.Dispose()
                    End If
                    ' Recalcul intertapis tijdens DandD
                    If returnEffect <> DragDropEffects.Move Then RecalcTapisXint()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' This shares indexOfItemUnderMouseToDrop with the other three lists. -1 below the last item.
    ''' </summary>
    Private Sub ListeTapis4_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragOver
        ' Uniquement les objets de type texte
        If Not e.Data.GetDataPresent(GetType(String)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
            e.Effect = DragDropEffects.Move

        Else
            e.Effect = DragDropEffects.None
        End If
        ' On cherche à identifier l'index de l'élément sous la souris !
        indexOfItemUnderMouseToDrop = _
          ListeTapis4.IndexFromPoint( _
               ListeTapis4.PointToClient(New Point(e.X, e.Y)))
        intNOtapisEnCoursPendantDrag = 4 ' tapis sous la souris, qui recevra le dépôt
    End Sub
    ''' <summary>
    ''' This only inserts; the source's MouseMove removes the original.
    ''' </summary>
    Private Sub ListeTapis4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListeTapis4.DragDrop
        ' 1°) On vérifie qu'il s'agit bien d'un texte
        If e.Data.GetDataPresent(GetType(String)) Then
            ' 2°) On récupere le texte à déplacer
            ' ( la classe "DataObject" implémente l'interface "IDataObject" )
            Dim obj As Object = e.Data.GetData(GetType(String))
            ' 3°) On controle bien que le drag&drop
            ' correspond à un mouvement de type copy ou move
            If e.Effect = DragDropEffects.Copy Or _
               e.Effect = DragDropEffects.Move Then
                ' 4°) On affiche le texte à son nouvel emplacement
                If indexOfItemUnderMouseToDrop <> ListBox.NoMatches Then
                    ListeTapis4.Items.Insert(indexOfItemUnderMouseToDrop, obj)
                    RecalcTapisXint()
                Else
                    ' s'il s'agit d'un Drop au delà du dernier indice, alors on ajoute
                    ' l'élément dans la listBox
                    ListeTapis4.Items.Add(obj)
                    RecalcTapisXint()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' As for mat 1: the mouse is shifted by screenOffset before comparing with DesktopBounds, and
    ''' leaving the form cancels the drag.
    ''' </summary>
    Private Sub ListeTapis4_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles ListeTapis4.QueryContinueDrag
        ' on vérifie bien qu'il s'agit d'un objet ListBox
        ' autrement dit, et si on lance des opérations de DragDrop depuis
        ' l'extérieur, le code ne produit pas d'erreurs.
        Dim myListBox As ListBox = CType(sender, ListBox)
        If Not myListBox Is Nothing Then
            ' 1°) on identifie le Form associé à notre Control ListBox...
            Dim myForm As Form = myListBox.FindForm()
            ' 2°) on considére que le drag est annulé si la position 
            ' de la souris est à l'extérieur du Form...
            ' s'il s'agit bien du même Form
            If Not ((Control.MousePosition.X - screenOffset.X) < myForm.DesktopBounds.Left _
                Or (Control.MousePosition.X - screenOffset.X) > myForm.DesktopBounds.Right _
                Or (Control.MousePosition.Y - screenOffset.Y) < myForm.DesktopBounds.Top _
                Or (Control.MousePosition.Y - screenOffset.Y) > myForm.DesktopBounds.Bottom) Then
                Exit Sub
            End If
            e.Action = DragAction.Cancel
        End If
    End Sub
    ''' <summary>
    ''' This loads TabTapis1 to TabTapis4 into the lists and writes each heading total.
    ''' MiseEnPlaceDesSauvegardesSurDisque runs before any array is read. Each TabTapisN must be a
    ''' non-Nothing array by then, because UBound on Nothing throws.
    ''' </summary>
    Private Sub FormRepart4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This seeds the swap state so the first heading click compares colours against a real
        ' label.
        ControlLabelTemp = Label1
        CoulStrltextTapis = Label1.BackColor
        ' Application des traductions aux boutons du Form
        Select Case Langue
            ' Langue is matched exactly; any value other than "FR" gives the English texts.
            Case "FR"
                Me.ButtonOK.Text = "Visualiser"
                Me.ButtonRéinit.Text = "Réinit"
                Me.ButtonRet.Text = "Retour"
                Me.ButtonHelp.Text = "Aide"
                ' The trailing space is part of the heading layout: "Tapis " & "1 " & "= " gives
                ' "Tapis 1 = ", with the digit two characters before "=".
                strTapx = "Tapis "
            Case Else
                Me.ButtonOK.Text = "Print preview"
                Me.ButtonRéinit.Text = "Reset"
                Me.ButtonRet.Text = "Back"
                Me.ButtonHelp.Text = "Help"
                strTapx = "Mat "
        End Select
        ' On déclare les variables
        Dim intCounter, intSommeDesTempsDeCeTapis As Integer
        ' on exécute le sub MiseEnPlaceDesSauvegardesSurDisque
        MiseEnPlaceDesSauvegardesSurDisque(Me)
        ' On initialise la variable à 0
        intSommeDesTempsDeCeTapis = 0
        ' **** Récupération de la liste du 1er tapis
        ' On exécute une boucle pour sommer le temps de ce tapis
        For intCounter = 0 To UBound(TabTapis1, 1)
            ' A zero-length TabTapis1 (UBound -1) skips this loop and shows a total of zero.
            intSommeDesTempsDeCeTapis = intSommeDesTempsDeCeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(intCounter))
        Next
        ' On modifie le texte du label de la journée 'Total'
        Label1.Text = strTapx & "1 " & "= " & strTpsShortMinToHm(intSommeDesTempsDeCeTapis)
        ' On remplit le controle de tapis avec la liste du tapis 1
        ListeTapis1.Items.AddRange(TabTapis1)
        ' **** Récupération de la liste du 2ème tapis
        intSommeDesTempsDeCeTapis = 0
        ' On exécute une boucle pour sommer le temps de ce tapis
        For intCounter = 0 To UBound(TabTapis2, 1)
            intSommeDesTempsDeCeTapis = intSommeDesTempsDeCeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(intCounter))
        Next
        ' On modifie le texte du label de la journée 'Total'
        Label2.Text = strTapx & "2 " & "= " & strTpsShortMinToHm(intSommeDesTempsDeCeTapis)
        ' On remplit le controle de tapis avec la liste du tapis 2
        ListeTapis2.Items.AddRange(TabTapis2)
        ' **** Récupération de la liste du 3ème tapis
        intSommeDesTempsDeCeTapis = 0
        ' On exécute une boucle pour sommer le temps de ce tapis
        For intCounter = 0 To UBound(TabTapis3, 1)
            intSommeDesTempsDeCeTapis = intSommeDesTempsDeCeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(intCounter))
        Next
        ' On modifie le texte du label de la journée 'Total'
        Label3.Text = strTapx & "3 " & "= " & strTpsShortMinToHm(intSommeDesTempsDeCeTapis)
        ' On remplit le controle de tapis avec la liste du tapis 3
        ListeTapis3.Items.AddRange(TabTapis3)
        ' **** Récupération de la liste du 4ème tapis
        intSommeDesTempsDeCeTapis = 0

        ' On exécute une boucle pour sommer le temps de ce tapis
        For intCounter = 0 To UBound(TabTapis4, 1)
            intSommeDesTempsDeCeTapis = intSommeDesTempsDeCeTapis + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(intCounter))
        Next
        ' On modifie le texte du label de la journée 'Total'
        Label4.Text = strTapx & "4 " & "= " & strTpsShortMinToHm(intSommeDesTempsDeCeTapis)
        ' On remplit le controle de tapis avec la liste du tapis 4
        ListeTapis4.Items.AddRange(TabTapis4)


    End Sub
    ''' <summary>
    ''' This restores the four lists from TabSave1 to TabSave4. A save array is added only when it
    ''' has elements and its first one is set, so a list without a save stays empty. Headings are
    ''' rewritten from the save arrays through strTempsTotalDeTab, not from the lists. In this form
    ''' only RecalcTapisXint rebuilds TabTapis1 to TabTapis4, which ButtonOK_Click prints.
    ''' </summary>
    Private Sub ButtonRéinit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRéinit.Click
        ' on vide les listBox de tapis
        ListeTapis1.Items.Clear()
        ListeTapis2.Items.Clear()
        ListeTapis3.Items.Clear()
        ListeTapis4.Items.Clear()
        ' On réinitialise la Tapis1
        ' Si on est déjà passé 1 fois dans le Form2 lors de cette réunion
        If UBound(TabSave1) > -1 AndAlso TabSave1(0) <> Nothing Then ListeTapis1.Items.AddRange(TabSave1)
        ' On réinitialise la Tapis2
        ' Si on est déjà passé 1 fois dans le Form2 lors de cette réunion
        If UBound(TabSave2) > -1 AndAlso TabSave2(0) <> Nothing Then ListeTapis2.Items.AddRange(TabSave2)
        ' On réinitialise la Tapis3
        ' Si on est déjà passé 1 fois dans le Form2 lors de cette réunion
        If UBound(TabSave3) > -1 AndAlso TabSave3(0) <> Nothing Then ListeTapis3.Items.AddRange(TabSave3)
        ' On réinitialise la Tapis4
        ' Si on est déjà passé 1 fois dans le Form2 lors de cette réunion
        If UBound(TabSave4) > -1 AndAlso TabSave4(0) <> Nothing Then ListeTapis4.Items.AddRange(TabSave4)
        Label1.Text = strTapx & "1 " & "= " & strTempsTotalDeTab(TabSave1)
        Label2.Text = strTapx & "2 " & "= " & strTempsTotalDeTab(TabSave2)
        Label3.Text = strTapx & "3 " & "= " & strTempsTotalDeTab(TabSave3)
        Label4.Text = strTapx & "4 " & "= " & strTempsTotalDeTab(TabSave4)
    End Sub

    Private Sub DéSelectionne()
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
    End Sub

    Private Sub ButtonRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRet.Click
        ' on ferme juste cette Form.

        Me.Close()

    End Sub

    ''' <summary>
    ''' Two clicks swap headings. The first click on a heading in the normal colour marks it Aqua
    ''' and remembers it. The next click on any heading, the same one included, passes both texts to
    ''' strIntervertitTêtesC1etC2 and restores both colours. The Aqua case must be tested first, or
    ''' the second click would just mark another heading.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click
        Select Case True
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
    ''' This rebuilds TabTapis1 to TabTapis4 from the list items, rewrites each heading with its
    ''' total and clears every selection. It is the one place in this form that brings the arrays
    ''' back in step with the lists, so any change to list items must be followed by a call.
    ''' Each heading keeps the digit it already shows after strTapx, so a heading swap is kept.
    ''' </summary>
    Private Sub RecalcTapisXint()
        ' Recalcul ints generaux en gdes Minutes apres Drag and Drop
        ' ---------------------
        Dim intCounter, intSommeDeCeTap As Integer
        ' Rafraichir avant de faire les calculs
        ListeTapis1.Refresh()
        ListeTapis2.Refresh()
        ListeTapis3.Refresh()
        ListeTapis4.Refresh()
        ' Recalcul du nombre d'intervalles de tapis 1 (TabTapis1)
        ReDim TabTapis1(0)
        ' ReDim (0) leaves one element even for an empty list. 0 items give a one-element array
        ' holding Nothing, and 3 items give three elements. An empty mat and a one-item mat
        ' therefore both have UBound 0, and the sums and ButtonOK_Click's report loop see that
        ' Nothing element.
        For intCounter = 0 To ListeTapis1.Items.Count - 1
            ' Preserve keeps the entries copied so far while the array grows by one per item.
            ReDim Preserve TabTapis1(intCounter)
            TabTapis1(intCounter) = ListeTapis1.Items(intCounter).ToString
        Next
        ' Recalcul du nombre d'intervalles de tapis 2 (TabTapis2)
        ReDim TabTapis2(0)
        For intCounter = 0 To ListeTapis2.Items.Count - 1
            ReDim Preserve TabTapis2(intCounter)
            TabTapis2(intCounter) = ListeTapis2.Items(intCounter).ToString
        Next
        ' Recalcul du nombre d'intervalles de tapis 3 (TabTapis3)
        ReDim TabTapis3(0)
        For intCounter = 0 To ListeTapis3.Items.Count - 1
            ReDim Preserve TabTapis3(intCounter)
            TabTapis3(intCounter) = ListeTapis3.Items(intCounter).ToString
        Next
        ' Recalcul du nombre d'intervalles de tapis 4 (TabTapis4)
        ReDim TabTapis4(0)
        For intCounter = 0 To ListeTapis4.Items.Count - 1
            ReDim Preserve TabTapis4(intCounter)
            TabTapis4(intCounter) = ListeTapis4.Items(intCounter).ToString
        Next
        ' Recalcul du temps total de tapis 1 (TabTapis1)
        intSommeDeCeTap = 0
        ' The sum includes the Nothing element of an empty list, which
        ' strRetourneTpsDeTableauChEnIntMinutes then receives.
        For intCounter = 0 To UBound(TabTapis1, 1)
            intSommeDeCeTap = intSommeDeCeTap + strRetourneTpsDeTableauChEnIntMinutes(TabTapis1(intCounter))
        Next
        Label1.Text = strTapx & Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1) & " " & "= " & strTpsShortMinToHm(intSommeDeCeTap)
        ' Recalcul du temps total de tapis 2 (TabTapis2)
        intSommeDeCeTap = 0
        For intCounter = 0 To UBound(TabTapis2, 1)
            intSommeDeCeTap = intSommeDeCeTap + strRetourneTpsDeTableauChEnIntMinutes(TabTapis2(intCounter))
        Next
        Label2.Text = strTapx & Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1) & " " & "= " & strTpsShortMinToHm(intSommeDeCeTap)
        ' Recalcul du temps total de tapis 3 (TabTapis3)
        intSommeDeCeTap = 0
        For intCounter = 0 To UBound(TabTapis3, 1)
            intSommeDeCeTap = intSommeDeCeTap + strRetourneTpsDeTableauChEnIntMinutes(TabTapis3(intCounter))
        Next
        Label3.Text = strTapx & Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1) & " " & "= " & strTpsShortMinToHm(intSommeDeCeTap)
        ' Recalcul du temps total de tapis 4 (TabTapis4)
        intSommeDeCeTap = 0
        For intCounter = 0 To UBound(TabTapis4, 1)
            intSommeDeCeTap = intSommeDeCeTap + strRetourneTpsDeTableauChEnIntMinutes(TabTapis4(intCounter))
        Next
        Label4.Text = strTapx & Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1) & " " & "= " & strTpsShortMinToHm(intSommeDeCeTap)
        ' Déselection des listes de tapis
        ListeTapis1.SelectedIndex = -1
        ListeTapis2.SelectedIndex = -1
        ListeTapis3.SelectedIndex = -1
        ListeTapis4.SelectedIndex = -1
        ' -------------------------------
        ' FIN Recalcul ints generaux en gdes Minutes apres Drag and Drop
    End Sub

    ''' <summary>
    ''' This copies the four mats into TabEnr1de4 to TabEnr4de4 and fills a Rept4 report shown in a
    ''' modal Form2. It prints TabTapis1 to TabTapis4, so it shows the lists as of the last
    ''' RecalcTapisXint.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        ' On met à vide les variables pour la répartition 4
        Met_vide_dansTB(TabEnr1de4)
        Met_vide_dansTB(TabEnr2de4)
        Met_vide_dansTB(TabEnr3de4)
        Met_vide_dansTB(TabEnr4de4)
        ' Pour préparer le passage dans le rapport Crystal Reports, 
        ' on copie les listes de tapis dans les variables  TabEnr1de4,...
        Array.Copy(TabTapis1, TabEnr1de4, TabTapis1.Length)
        ' Like the copy of TabTapis1 just above, Array.Copy needs the target to exist and be at
        ' least as long as the source, or it throws.
        Array.Copy(TabTapis2, TabEnr2de4, TabTapis2.Length)
        Array.Copy(TabTapis3, TabEnr3de4, TabTapis3.Length)
        Array.Copy(TabTapis4, TabEnr4de4, TabTapis4.Length)
        '------- On met en place le rapport crystal Reports ....-----
        ' ...Déclarations
        Dim i As Integer
        ' déclaration de la variable contenant le rapport
        Dim MyRep As CrystalDecisions.CrystalReports.Engine.ReportDocument

        ' déclaration de la forme du rapport
        Dim MyForm As Form2

        ' déclaration de la variable objet Text pour le rapport
        Dim mTextObj As CrystalDecisions.CrystalReports.Engine.TextObject

        ' autres variables
        Dim iObjNumber1 As Integer
        Dim iObjNumber2 As Integer
        MàJ_nbx_Tapis(Me, 4)

        ' On crée le rapport Crystal
        MyRep = New Rept4()
        MyForm = New Form2()


        ' On cherche les infos
        Dim Tapis1, Tapis2, Tapis3, Tapis4 As String
        ' Titre de la compétition :
        mTextObj = MyRep.ReportDefinition.ReportObjects("TextTitre")
        ' On change le contenu
        mTextObj.Text = TitreDeLaCompétition


        ' 5°) Textes des mats
        ' On cherche les infos
        Tapis1 = Mid(Label1.Text, InStr(Label1.Text, "=") - 2, 1)

        ' Like Tapis1, this reads the one character two places before "=", the mat digit. Example:
        ' in "Mat 2 = ", "=" is at position 7, so Mid reads position 5, "2". Only a single-digit
        ' number fits, and a heading without "=" makes Mid throw.
        Tapis2 = Mid(Label2.Text, InStr(Label2.Text, "=") - 2, 1)

        Tapis3 = Mid(Label3.Text, InStr(Label3.Text, "=") - 2, 1)

        Tapis4 = Mid(Label4.Text, InStr(Label4.Text, "=") - 2, 1)

        MetChDansItem(Tapis1, 2, MyRep)
        MetChDansItem(Tapis2, 3, MyRep)
        MetChDansItem(Tapis3, 23, MyRep)
        MetChDansItem(Tapis4, 42, MyRep)

        ' 6°) Total des temps des tapis ...
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis1)), 38, MyRep)
        ' As for mat 1, the totals are summed from TabTapis1 to TabTapis4 and include every entry,
        ' although the loop below prints at most five per mat.
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis2)), 39, MyRep)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis3)), 40, MyRep)
        MetChDansItem(strTpsShortMinToHm(intSommeDeCeTap(TabTapis4)), 53, MyRep)
        ' 7°) Interval time for the $ standard code ...
        Dim tabiObjTapis1() As Integer = {4, 5, 6, 7, 8, 9, 10, 19, 37, 36}
        ' Each table holds ten values that the loop reads in pairs: for entry i, position 2i gets
        ' strTêteSeule and position 2i + 1 gets strQueueSeuleEntreParenthèses. Example: i = 2 uses
        ' positions 4 and 5, which for tabiObjTapis1 are 8 and 9.
        Dim tabiObjTapis2() As Integer = {17, 16, 15, 14, 13, 12, 11, 20, 35, 34}
        Dim tabiObjTapis3() As Integer = {30, 29, 28, 27, 26, 25, 24, 31, 33, 32}
        Dim tabiObjTapis4() As Integer = {49, 48, 47, 46, 45, 44, 43, 50, 52, 51}

        ' Only entries 0 to 4 of each mat are printed. The test UBound > i - 1 means index i
        ' exists: with 3 entries (UBound 2), entries 0 to 2 are printed and slots 3 and 4 get
        ' empty text.
        For i = 0 To 4
            ' 1°) Code pour les $ ...
            iObjNumber1 = i * 2
            iObjNumber2 = i * 2 + 1
            ' 2°) TabTapisx ...
            If UBound(TabTapis1, 1) > i - 1 Then
                ' 1a) Une partie (heures) des temps de tapis 1 ...
                MetChDansItem(strTêteSeule(TabTapis1(i)), _
                                tabiObjTapis1(iObjNumber1), MyRep)
                ' 2a) Une partie (minutes) des temps de tapis 1 ...
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis1(i)), _
                               tabiObjTapis1(iObjNumber2), MyRep)
            Else
                ' Missing entries get empty text in both slots.
                MetChDansItem("", _
                            tabiObjTapis1(iObjNumber1), MyRep)
                MetChDansItem("", _
                               tabiObjTapis1(iObjNumber2), MyRep)
            End If

            ' 3°) TabTapisx ...
            If UBound(TabTapis2, 1) > i - 1 Then
                ' 1b) Une partie (heures) des temps de tapis 2 ...
                MetChDansItem(strTêteSeule(TabTapis2(i)), _
                                tabiObjTapis2(iObjNumber1), MyRep)
                ' 2b) Une partie (minutes) des temps de tapis 2 ...
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis2(i)), _
                               tabiObjTapis2(iObjNumber2), MyRep)
            Else
                MetChDansItem("", _
                            tabiObjTapis2(iObjNumber1), MyRep)
                MetChDansItem("", _
                               tabiObjTapis2(iObjNumber2), MyRep)
            End If

            ' 4°) TabTapisx ...
            If UBound(TabTapis3, 1) > i - 1 Then
                ' 1b) Une partie (heures) des temps de tapis 3 ...
                MetChDansItem(strTêteSeule(TabTapis3(i)), _
                                tabiObjTapis3(iObjNumber1), MyRep)
                ' 2b) Une partie (minutes) des temps de tapis 3 ...
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis3(i)), _
                               tabiObjTapis3(iObjNumber2), MyRep)
            Else
                MetChDansItem("", _
                            tabiObjTapis3(iObjNumber1), MyRep)
                MetChDansItem("", _
                               tabiObjTapis3(iObjNumber2), MyRep)
            End If

            ' 5°) TabTapisx ...
            If UBound(TabTapis4, 1) > i - 1 Then
                ' 1b) Une partie (heures) des temps de tapis 4 ...
                MetChDansItem(strTêteSeule(TabTapis4(i)), _
                                tabiObjTapis4(iObjNumber1), MyRep)
                ' 2b) Une partie (minutes) des temps de tapis 4 ...
                MetChDansItem(strQueueSeuleEntreParenthèses(TabTapis4(i)), _
                               tabiObjTapis4(iObjNumber2), MyRep)
            Else
                MetChDansItem("", _
                            tabiObjTapis4(iObjNumber1), MyRep)
                MetChDansItem("", _
                               tabiObjTapis4(iObjNumber2), MyRep)
            End If
        Next

        ' On affiche le rapport
        MyForm.CrystalReportViewer1.ReportSource = MyRep
        ' ShowDialog blocks until the preview closes; only then is the form disposed.
        MyForm.ShowDialog()
        MyForm.Dispose()
        MyRep.Dispose()
    End Sub
    Private Sub ButtonHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim MyHelpForm As New FormAide
        ' On cache ce formulaire
        Me.Hide()
        ' On affiche l'aide
        MyHelpForm.ShowDialog()
        ' ShowDialog blocks, so this form reappears only once the help is closed.
        Me.Show()
        MyHelpForm.Dispose()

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

    ''' <summary>MouseDown d'un tapis : ClicSurUnTapis (ModRepart) sur les champs de cet écran.</summary>
    Private Sub ListeTapisX_MouseDown(ByVal Liste As ListBox, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal NoTapis As Integer)
        ClicSurUnTapis(Liste, e, NoTapis, indexOfItemUnderMouseToDrag, dragBoxFromMouseDown, TransfertDroitEnCours, CtrlSourceDeClicDroitOrigine, Tab1, Tab2, AddressOf RecalcTapisXint)
    End Sub

End Class
