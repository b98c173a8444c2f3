''' <summary>
''' The report preview window: its CrystalReportViewer1 shows the report that the caller puts in
''' its ReportSource before Show or ShowDialog. Escape closes it.
''' </summary>
Public Class Form2

    Private Sub Form2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then Me.Close()
    End Sub

End Class
