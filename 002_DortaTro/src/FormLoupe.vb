''' <summary>
''' The magnifier that F9 opens on a sheet: it shows, twice as large, the part of the screen
''' around the mouse pointer. F9, Esc or a click closes it.
''' </summary>
Public Class FormLoupe
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictLoupe As System.Windows.Forms.PictureBox
    Friend WithEvents TimerLoupe As System.Windows.Forms.Timer
    Private components As System.ComponentModel.IContainer
    Const Zoom As Integer = 2

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PictLoupe = New System.Windows.Forms.PictureBox
        Me.TimerLoupe = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.PictLoupe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictLoupe.Name = "PictLoupe"
        Me.PictLoupe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TimerLoupe.Interval = 100
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.PictLoupe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "FormLoupe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "F9"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    Private Sub FormLoupe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(0, 0)
        TimerLoupe.Start()
    End Sub

    ''' <summary>
    ''' Copies the screen around the pointer (the picture's size divided by the zoom) into the
    ''' picture, which stretches it. Near an edge the area is kept inside the screen: a copy that
    ''' goes past it fails (under X a BadMatch) and left the picture blank.
    ''' </summary>
    Private Sub TimerLoupe_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerLoupe.Tick
        Dim Pos As Point = Cursor.Position
        Dim Ecran As Rectangle = Screen.FromPoint(Pos).Bounds
        Dim W As Integer = Math.Min(Ecran.Width, Math.Max(1, PictLoupe.Width \ Zoom))
        Dim H As Integer = Math.Min(Ecran.Height, Math.Max(1, PictLoupe.Height \ Zoom))
        Dim X As Integer = Math.Max(Ecran.Left, Math.Min(Pos.X - W \ 2, Ecran.Right - W))
        Dim Y As Integer = Math.Max(Ecran.Top, Math.Min(Pos.Y - H \ 2, Ecran.Bottom - H))
        Dim Img As New Bitmap(W, H)
        Try
            Using g As Graphics = Graphics.FromImage(Img)
                g.CopyFromScreen(X, Y, 0, 0, New Size(W, H))
            End Using
        Catch ex As Exception
            ' No screen to copy from (a display without capture): the picture stays as it was.
            Img.Dispose()
            Exit Sub
        End Try
        Dim Ancienne As Image = PictLoupe.Image
        PictLoupe.Image = Img
        If Ancienne IsNot Nothing Then Ancienne.Dispose()
    End Sub

    Private Sub FormLoupe_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.F9 Or e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub PictLoupe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictLoupe.Click
        Me.Close()
    End Sub

    Private Sub FormLoupe_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TimerLoupe.Stop()
    End Sub

End Class
