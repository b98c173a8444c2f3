' Lets the user load a file into one of eight identical groups of labels on the form by clicking
' any label in that group. Each click handler asks for a file path, stores it in that group's path
' field, and calls InitieTab with the clicked control. InitieTab fills the shared Table field from
' the file and writes its entries into the group that owns the clicked label. Each handler then
' stores Table in that group's save field, so the handler has to read Table only after InitieTab
' has filled it.
Imports System
Imports System.Drawing
Partial Public Class Ecran
    Inherits System.Windows.Forms.Form
#Region "Exit d'un fensatia depuis les name des Label pris come événements"
#Region "Mise à jour des textes dans l'écran de visualisation"
    ''' <summary>
    ''' sender is only used for its name, which picks the group of labels to fill; pathFich is the
    ''' file to load, and an empty string means there is nothing to load.
    ''' </summary>
    Private Sub InitieTab(ByVal sender As Object, ByVal pathFich As String)
        ' An empty path returns before Table is touched, so the labels keep their old text and
        ' Table keeps whatever it held before.
        If pathFich = "" Then Exit Sub
        ' Table is a class field, not a local, so the click handler that called this method can
        ' read the freshly loaded values right after it returns.
        Table = ChargeTabDepuisFich(pathFich)

        ' sender is typed Object, so .name is resolved at run time through late binding. A sender
        ' whose name matches none of the cases loads the file into Table but changes no label.
        Select Case sender.name
            ' Each case lists the group's eleven clickable label names, so a click on any of them
            ' refreshes the whole group. For example, a click on LabReadyNR3 lands in the third
            ' case and rewrites all ten text labels of group 3. Label1 itself is a click target
            ' but is not rewritten.
            Case "Label1", "LabCat1", "LabCalled1", "LabCalledNR1", "LabCalledNB1", "LabReady1", "LabReadyNR1", "LabReadyNB1", "LabNext1", "LabNextNR1", "LabNextNB1"
                ' Every group reads the same ten positions, so Table must hold at least ten
                ' entries (indices 0 to 9) or the indexing below fails.
                LabCat1.Text = Table(0)
                LabCalled1.Text = Table(1)
                ' Positions 2, 3, 5, 6, 8 and 9 (the NR and NB labels) go through
                ' FormateCHà42SiTapisSupà3. Positions 0, 1, 4 and 7 (the category, called, ready
                ' and next labels) are shown as they are.
                LabCalledNR1.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB1.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady1.Text = Table(4)
                LabReadyNR1.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB1.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext1.Text = Table(7)
                LabNextNR1.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB1.Text = FormateCHà42SiTapisSupà3(Table(9))

            ' Same mapping as group 1, applied to the group 2 labels. Groups 3 to 8 below repeat
            ' it with only the digit changed, so a change to the mapping has to be made in all
            ' eight cases.
            Case "Label2", "LabCat2", "LabCalled2", "LabCalledNR2", "LabCalledNB2", "LabReady2", "LabReadyNR2", "LabReadyNB2", "LabNext2", "LabNextNR2", "LabNextNB2"
                LabCat2.Text = Table(0)
                LabCalled2.Text = Table(1)
                LabCalledNR2.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB2.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady2.Text = Table(4)
                LabReadyNR2.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB2.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext2.Text = Table(7)
                LabNextNR2.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB2.Text = FormateCHà42SiTapisSupà3(Table(9))

            Case "Label3", "LabCat3", "LabCalled3", "LabCalledNR3", "LabCalledNB3", "LabReady3", "LabReadyNR3", "LabReadyNB3", "LabNext3", "LabNextNR3", "LabNextNB3"
                LabCat3.Text = Table(0)
                LabCalled3.Text = Table(1)
                LabCalledNR3.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB3.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady3.Text = Table(4)
                LabReadyNR3.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB3.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext3.Text = Table(7)
                LabNextNR3.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB3.Text = FormateCHà42SiTapisSupà3(Table(9))

            Case "Label4", "LabCat4", "LabCalled4", "LabCalledNR4", "LabCalledNB4", "LabReady4", "LabReadyNR4", "LabReadyNB4", "LabNext4", "LabNextNR4", "LabNextNB4"
                LabCat4.Text = Table(0)
                LabCalled4.Text = Table(1)
                LabCalledNR4.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB4.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady4.Text = Table(4)
                LabReadyNR4.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB4.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext4.Text = Table(7)
                LabNextNR4.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB4.Text = FormateCHà42SiTapisSupà3(Table(9))

            Case "Label5", "LabCat5", "LabCalled5", "LabCalledNR5", "LabCalledNB5", "LabReady5", "LabReadyNR5", "LabReadyNB5", "LabNext5", "LabNextNR5", "LabNextNB5"
                LabCat5.Text = Table(0)
                LabCalled5.Text = Table(1)
                LabCalledNR5.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB5.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady5.Text = Table(4)
                LabReadyNR5.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB5.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext5.Text = Table(7)
                LabNextNR5.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB5.Text = FormateCHà42SiTapisSupà3(Table(9))

            Case "Label6", "LabCat6", "LabCalled6", "LabCalledNR6", "LabCalledNB6", "LabReady6", "LabReadyNR6", "LabReadyNB6", "LabNext6", "LabNextNR6", "LabNextNB6"
                LabCat6.Text = Table(0)
                LabCalled6.Text = Table(1)
                LabCalledNR6.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB6.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady6.Text = Table(4)
                LabReadyNR6.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB6.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext6.Text = Table(7)
                LabNextNR6.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB6.Text = FormateCHà42SiTapisSupà3(Table(9))

            Case "Label7", "LabCat7", "LabCalled7", "LabCalledNR7", "LabCalledNB7", "LabReady7", "LabReadyNR7", "LabReadyNB7", "LabNext7", "LabNextNR7", "LabNextNB7"
                LabCat7.Text = Table(0)
                LabCalled7.Text = Table(1)
                LabCalledNR7.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB7.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady7.Text = Table(4)
                LabReadyNR7.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB7.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext7.Text = Table(7)
                LabNextNR7.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB7.Text = FormateCHà42SiTapisSupà3(Table(9))

            Case "Label8", "LabCat8", "LabCalled8", "LabCalledNR8", "LabCalledNB8", "LabReady8", "LabReadyNR8", "LabReadyNB8", "LabNext8", "LabNextNR8", "LabNextNB8"
                LabCat8.Text = Table(0)
                LabCalled8.Text = Table(1)
                LabCalledNR8.Text = FormateCHà42SiTapisSupà3(Table(2))
                LabCalledNB8.Text = FormateCHà42SiTapisSupà3(Table(3))
                LabReady8.Text = Table(4)
                LabReadyNR8.Text = FormateCHà42SiTapisSupà3(Table(5))
                LabReadyNB8.Text = FormateCHà42SiTapisSupà3(Table(6))
                LabNext8.Text = Table(7)
                LabNextNR8.Text = FormateCHà42SiTapisSupà3(Table(8))
                LabNextNB8.Text = FormateCHà42SiTapisSupà3(Table(9))

        End Select
    End Sub
#End Region

    ''' <summary>
    ''' One handler serves all eleven labels of group 1. The sender it receives is the label
    ''' actually clicked, and InitieTab uses that label's name to pick group 1.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, LabCat1.Click, LabCalled1.Click, LabCalledNR1.Click, LabCalledNB1.Click, LabReady1.Click, LabReadyNR1.Click, LabReadyNB1.Click, LabNext1.Click, LabNextNR1.Click, LabNextNB1.Click
        ' CherchFich supplies the path to load. The literal "cancel" is the value this handler
        ' treats as "do nothing".
        Dim pathFich As String = CherchFich()
        ' Leaving here on "cancel" keeps the previous LabelPath1, labels and saveTable1 unchanged.
        If pathFich = "cancel" Then Exit Sub
        ' The path is recorded before loading, so LabelPath1 names the chosen file even when
        ' InitieTab returns early because the path is empty.
        LabelPath1 = pathFich
        ' LabelPath1 is passed rather than the local pathFich; both hold the same value at this
        ' point.
        InitieTab(sender, LabelPath1)
        ' This must follow InitieTab, because InitieTab is what assigns Table. Read earlier,
        ' saveTable1 would receive the table loaded for a previous click, possibly for another
        ' group.
        saveTable1 = Table
    End Sub

    ''' <summary>
    ''' Group 2 counterpart of Label1_Click, with its own LabelPath2 and saveTable2 and the same
    ''' call order.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click, LabCat2.Click, LabCalled2.Click, LabCalledNR2.Click, LabCalledNB2.Click, LabReady2.Click, LabReadyNR2.Click, LabReadyNB2.Click, LabNext2.Click, LabNextNR2.Click, LabNextNB2.Click
        Dim pathFich As String = CherchFich()
        If pathFich = "cancel" Then Exit Sub
        LabelPath2 = pathFich
        InitieTab(sender, LabelPath2)
        saveTable2 = Table
    End Sub

    ''' <summary>
    ''' Group 3 counterpart: path into LabelPath3, labels refreshed, then Table kept in saveTable3.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click, LabCat3.Click, LabCalled3.Click, LabCalledNR3.Click, LabCalledNB3.Click, LabReady3.Click, LabReadyNR3.Click, LabReadyNB3.Click, LabNext3.Click, LabNextNR3.Click, LabNextNB3.Click
        Dim pathFich As String = CherchFich()
        If pathFich = "cancel" Then Exit Sub
        LabelPath3 = pathFich
        InitieTab(sender, LabelPath3)
        saveTable3 = Table
    End Sub

    ''' <summary>
    ''' Group 4 counterpart, using LabelPath4 and saveTable4.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click, LabCat4.Click, LabCalled4.Click, LabCalledNR4.Click, LabCalledNB4.Click, LabReady4.Click, LabReadyNR4.Click, LabReadyNB4.Click, LabNext4.Click, LabNextNR4.Click, LabNextNB4.Click
        Dim pathFich As String = CherchFich()
        If pathFich = "cancel" Then Exit Sub
        LabelPath4 = pathFich
        InitieTab(sender, LabelPath4)
        saveTable4 = Table
    End Sub

    ''' <summary>
    ''' Group 5 counterpart, using LabelPath5 and saveTable5.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click, LabCat5.Click, LabCalled5.Click, LabCalledNR5.Click, LabCalledNB5.Click, LabReady5.Click, LabReadyNR5.Click, LabReadyNB5.Click, LabNext5.Click, LabNextNR5.Click, LabNextNB5.Click
        Dim pathFich As String = CherchFich()
        If pathFich = "cancel" Then Exit Sub
        LabelPath5 = pathFich
        InitieTab(sender, LabelPath5)
        saveTable5 = Table
    End Sub

    ''' <summary>
    ''' Group 6 counterpart, using LabelPath6 and saveTable6.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click, LabCat6.Click, LabCalled6.Click, LabCalledNR6.Click, LabCalledNB6.Click, LabReady6.Click, LabReadyNR6.Click, LabReadyNB6.Click, LabNext6.Click, LabNextNR6.Click, LabNextNB6.Click
        Dim pathFich As String = CherchFich()
        If pathFich = "cancel" Then Exit Sub
        LabelPath6 = pathFich
        InitieTab(sender, LabelPath6)
        saveTable6 = Table
    End Sub

    ''' <summary>
    ''' Group 7 counterpart, using LabelPath7 and saveTable7.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click, LabCat7.Click, LabCalled7.Click, LabCalledNR7.Click, LabCalledNB7.Click, LabReady7.Click, LabReadyNR7.Click, LabReadyNB7.Click, LabNext7.Click, LabNextNR7.Click, LabNextNB7.Click
        Dim pathFich As String = CherchFich()
        If pathFich = "cancel" Then Exit Sub
        LabelPath7 = pathFich
        InitieTab(sender, LabelPath7)
        saveTable7 = Table
    End Sub

    ''' <summary>
    ''' Group 8 counterpart. The Handles list here has to name the same eleven labels as the group 8
    ''' case in InitieTab, or a click would load a file without showing it.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click, LabCat8.Click, LabCalled8.Click, LabCalledNR8.Click, LabCalledNB8.Click, LabReady8.Click, LabReadyNR8.Click, LabReadyNB8.Click, LabNext8.Click, LabNextNR8.Click, LabNextNB8.Click
        Dim pathFich As String = CherchFich()
        If pathFich = "cancel" Then Exit Sub
        LabelPath8 = pathFich
        InitieTab(sender, LabelPath8)
        ' As in the other handlers, saveTable8 is read from the shared Table only after InitieTab
        ' has run.
        saveTable8 = Table
    End Sub

#End Region

End Class
