' Handles mouse clicks on the team panel and on the paired red and blue counter labels of the
' match form, so the operator can correct tallies by hand. Each counter label steps its value up
' on a left click or down on a right click, but only after a yes/no confirmation whose text comes
' from the current language table. Every counter and panel handler then calls
' Mise_à_jour_de_PanelTeam_Tag, which keeps the panel's tag in step with the labels. The points
' labels are edited through an input box instead. Two helpers format point strings, one of them
' padding to three digits.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Data.OleDb
Imports System
Imports System.String
Imports ADOX
Imports Microsoft.Office.Interop
Imports DortaTro.ModLangages
Imports DortaTro.ModuleDiverses

Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A left click only displays the tag. A confirmed right click resets the team counters,
    ''' rebuilds the tag from the results and refreshes the tooltip, and then the common tag update
    ''' runs.
    ''' </summary>
    Private Sub PanelTeam_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelTeam.MouseDown
        Dim K As Object
        ' Reads the buttons currently held through the sender's shared MouseButtons rather than
        ' e.Button. A press made while another button is also down therefore matches neither
        ' branch, and only the tag update runs.
        K = sender.mousebuttons
        If K = MouseButtons.Left Then
            MsgBox(PanelTeam.Tag)
        ElseIf K = MouseButtons.Right Then
            ' DefaultButton2 makes No the default answer, so pressing Enter leaves the counters
            ' untouched.
            If MsgBox(TabLangCur(200), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                Intialise_compteurs_Team()
                Met_Result_Team_dans_Panel_Team_Tag()
                MestoolTip.SetToolTip(PanelTeam, PanelTeam.Tag)
            End If
        End If
        Mise_à_jour_de_PanelTeam_Tag()
    End Sub

    Private Sub Lab_nb_FI_R_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lab_nb_FI_R.MouseDown
        Dim K As Object
        K = sender.mousebuttons
        If K = MouseButtons.Left Then
            If MsgBox(TabLangCur(329), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                Lab_nb_FI_R.Text = Val(Lab_nb_FI_R.Text) + 1
            End If
        ElseIf K = MouseButtons.Right Then
            If MsgBox(TabLangCur(328), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                ' The decrement stops at zero: text "0" stays "0" and "3" becomes 2. Val reads
                ' non-numeric text as 0, so such text is never decremented.
                If Val(Lab_nb_FI_R.Text) >= 1 Then Lab_nb_FI_R.Text = Val(Lab_nb_FI_R.Text) - 1
            End If
        End If
        Mise_à_jour_de_PanelTeam_Tag()
    End Sub

    Private Sub Lab_nb_FI_B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lab_nb_FI_B.MouseDown
        Dim K As Object
        K = sender.mousebuttons
        If K = MouseButtons.Left Then
            If MsgBox(TabLangCur(329), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                Lab_nb_FI_B.Text = Val(Lab_nb_FI_B.Text) + 1
            End If
        ElseIf K = MouseButtons.Right Then
            If MsgBox(TabLangCur(328), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                If Val(Lab_nb_FI_B.Text) >= 1 Then Lab_nb_FI_B.Text = Val(Lab_nb_FI_B.Text) - 1
            End If
        End If
        Mise_à_jour_de_PanelTeam_Tag()
    End Sub


    ''' <summary>
    ''' Follows the same pattern as the handlers above with a different pair of confirmation
    ''' prompts, and the red and blue labels share the same prompts.
    ''' </summary>
    Private Sub Lab_nb_V_R_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lab_nb_V_R.MouseDown
        Dim K As Object
        K = sender.mousebuttons
        If K = MouseButtons.Left Then
            If MsgBox(TabLangCur(333), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                Lab_nb_V_R.Text = Val(Lab_nb_V_R.Text) + 1
            End If
        ElseIf K = MouseButtons.Right Then
            If MsgBox(TabLangCur(332), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                If Val(Lab_nb_V_R.Text) >= 1 Then Lab_nb_V_R.Text = Val(Lab_nb_V_R.Text) - 1
            End If
        End If
        Mise_à_jour_de_PanelTeam_Tag()
    End Sub

    Private Sub Lab_nb_V_B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lab_nb_V_B.MouseDown
        Dim K As Object
        K = sender.mousebuttons
        If K = MouseButtons.Left Then
            If MsgBox(TabLangCur(333), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                Lab_nb_V_B.Text = Val(Lab_nb_V_B.Text) + 1
            End If
        ElseIf K = MouseButtons.Right Then
            If MsgBox(TabLangCur(332), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
                If Val(Lab_nb_V_B.Text) >= 1 Then Lab_nb_V_B.Text = Val(Lab_nb_V_B.Text) - 1
            End If
        End If
        Mise_à_jour_de_PanelTeam_Tag()
    End Sub

    Private Sub Lab_nb_PTS_B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lab_nb_PTS_B.MouseDown
        Dim chpts As Object
        ' The box opens pre-filled with the current points. Cancel returns an empty string, which
        ' compares equal to Nothing, so cancelling or clearing the box keeps the existing text.
        chpts = InputBox("", "Modification", Lab_nb_PTS_B.Text)
        If Not (chpts = Nothing) Then
            ' Any typed text is stored as-is, with no numeric check, and unlike the counter
            ' handlers no tag update follows.
            Lab_nb_PTS_B.Text = chpts
        Else
            Lab_nb_PTS_B.Text = Lab_nb_PTS_B.Text
        End If
    End Sub
    Private Sub Lab_nb_PTS_R_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lab_nb_PTS_R.MouseDown

        Dim chpts As Object
        chpts = InputBox("", "Modification", Lab_nb_PTS_R.Text)
        If Not (chpts = Nothing) Then
            Lab_nb_PTS_R.Text = chpts
        Else
            Lab_nb_PTS_R.Text = Lab_nb_PTS_R.Text
        End If

    End Sub
    ''' <summary>
    ''' Returns its argument unchanged.
    ''' </summary>
    Private Function str_Formate_XX(chpts As String) As String

        Return chpts
    End Function

    Private Function str_Formate_XXX(chpts As String) As String

        ' Left-pads with zeros to three characters, so "7" becomes "007" and "42" becomes "042".
        ' Empty strings, three-character strings and longer strings fall through unchanged.
        Select Case VB.Len(chpts)
            Case 1
                chpts = "00" & chpts
            Case 2
                chpts = "0" & chpts
            Case 3
            Case 0
        End Select
        Return chpts
    End Function

End Class
