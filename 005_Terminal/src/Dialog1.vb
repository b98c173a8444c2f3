''' <summary>
''' Le choix du nombre de tapis de l'écran de la chambre d'appel : une image par nombre (T1 à T8 des
''' ressources) ; le choix va dans ChoixNTapis et ouvre l'écran Ecran des fichiers .prp de ces tapis.
''' </summary>
Public Class Dialog1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Dim Images() As System.Drawing.Image = {My.Resources.T1, My.Resources.T2, My.Resources.T3, My.Resources.T4,
                                                My.Resources.T5, My.Resources.T6, My.Resources.T7, My.Resources.T8}
        Me.SuspendLayout()
        For n As Integer = 1 To 8
            Dim B As New System.Windows.Forms.Button
            B.Name = "Button" & n
            B.Text = CStr(n)
            B.Tag = n
            B.ForeColor = System.Drawing.Color.White
            B.BackgroundImage = Images(n - 1)
            B.BackgroundImageLayout = ImageLayout.Stretch
            B.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
            B.Size = New System.Drawing.Size(60, 60)
            B.Location = New System.Drawing.Point(12 + ((n - 1) Mod 4) * 66, 12 + ((n - 1) \ 4) * 66)
            AddHandler B.Click, AddressOf ButtonTapis_Click
            Me.Controls.Add(B)
        Next
        Me.Text = "Tapis"
        Me.BackColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ClientSize = New System.Drawing.Size(282, 150)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.KeyPreview = True
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Le nombre de tapis choisi ouvre Ecran ; la boîte se ferme quand Ecran est fermé.
    ''' </summary>
    Private Sub ButtonTapis_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ChoixNTapis = CInt(CType(sender, Control).Tag)
        Dim Ecr As New Ecran
        Me.Hide()
        Ecr.ShowDialog()
        Ecr.Dispose()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Dialog1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

End Class
