''' <summary>
''' The grade-championship (RGC) window that ImprR, ImprRjujitsu and ImprRTabDePoules create
''' before they build the report; its title names the relation.
''' </summary>
Public Class FormRGC
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = TabLangCur(251)
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub
End Class
