''' <summary>
''' Help on the ranking of a pool (LabClasAide on the pool sheets): the priorities of the ranking
''' from the text table. Any key or a click closes it.
''' </summary>
Public Class FrmClass
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabAide As System.Windows.Forms.Label

    Public Sub New()
        LabAide = New System.Windows.Forms.Label
        Me.SuspendLayout()
        LabAide.Dock = DockStyle.Fill
        LabAide.Padding = New Padding(10)
        LabAide.Font = New Font("Microsoft Sans Serif", 10.0!)
        Me.ClientSize = New Size(520, 170)
        Me.Controls.Add(LabAide)
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FrmClass"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

    Private Sub FrmClass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = TabLangCur(52)
        LabAide.Text = TabLangCur(260) & vbCrLf & vbCrLf & TabLangCur(261) & vbCrLf & TabLangCur(262) & vbCrLf & TabLangCur(263) & vbCrLf & TabLangCur(264)
    End Sub

    Private Sub FrmClass_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Me.Close()
    End Sub

    Private Sub LabAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAide.Click
        Me.Close()
    End Sub

End Class
