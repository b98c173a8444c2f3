''' <summary>
''' Help window that picks its French or English title and text box from Langue when it loads, and
''' closes on button click.
''' </summary>
Public Class FormMainAide

    Private Sub FormMainAide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case Langue
            Case "FR"
                Me.Text = "Aide"
                RichTextBoxEN.Visible = False
                RichTextBoxFR.Visible = True
            ' Any value other than "FR", empty included, falls back to English.
            Case Else
                Me.Text = "Help"
                RichTextBoxEN.Visible = True
                RichTextBoxFR.Visible = False
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
