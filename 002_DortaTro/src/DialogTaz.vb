' Confirmation asked by the scoreboards before the score is cleared (LabClear, left click):
' OK clears, Cancel keeps the board.
Public Class DialogTaz
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabQuestion As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

    Public Sub New()
        LabQuestion = New System.Windows.Forms.Label
        OK_Button = New System.Windows.Forms.Button
        Cancel_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        LabQuestion.SetBounds(12, 12, 266, 40)
        LabQuestion.TextAlign = ContentAlignment.MiddleCenter
        ' The question comes from the current language table, so it follows the language loaded
        ' when the dialog is built.
        LabQuestion.Text = TabLangCur(143) & " ?"
        OK_Button.SetBounds(48, 64, 90, 28)
        OK_Button.Text = "OK"
        ' With DialogResult set on each button, a click closes the modal dialog and the caller
        ' tests only ShowDialog's result.
        OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Cancel_Button.SetBounds(152, 64, 90, 28)
        Cancel_Button.Text = TabLangCur(10)
        Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ClientSize = New Size(290, 104)
        Me.Controls.AddRange(New Control() {LabQuestion, OK_Button, Cancel_Button})
        ' Enter answers OK and Escape answers Cancel.
        Me.AcceptButton = OK_Button
        Me.CancelButton = Cancel_Button
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Text = "DortaTro"
        ' False skips an immediate layout pass; every control already has fixed bounds.
        Me.ResumeLayout(False)
    End Sub

End Class
