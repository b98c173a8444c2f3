''' <summary>
''' Help window showing a keyboard image picked by the current language; it closes on Escape, F1 or
''' OK, and can print itself.
''' </summary>
Public Class FormAideW

    Private Sub FormAideW_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.F1 Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub FormAideW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Label1 gets entry 312 of the current language table but stays hidden until printing.
        Label1.Text = TabLangCur(312)
        Label1.Visible = False

        '--- Set de l'image pour affichage en Anglais/Français
        Select Case gLangueCur
            ' Language code 1 gets the ClavierJudoHelp image; any other value gets the _en
            ' variant.
            Case 1
                PictureBox1.Image = My.Resources.ClavierJudoHelp
            Case Else
                Me.PictureBox1.Image = My.Resources.ClavierJudoHelp_en
        End Select

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub ButtonIMPR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIMPR.Click
        ' Buttons are hidden and the label shown, then Refresh repaints so the printed capture
        ' reflects those changes before they are undone.
        ButtonIMPR.Visible = False
        ButtonOK.Visible = False
        Label1.Visible = True
        Me.Refresh()
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.Scrollable)
        Label1.Visible = False
        ButtonIMPR.Visible = True
        ButtonOK.Visible = True
        Me.Refresh()
    End Sub
End Class
