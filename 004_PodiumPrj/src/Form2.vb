''' <summary>
''' The report preview window: its CrystalReportViewer1 shows the report that the caller puts in
''' its ReportSource before Show or ShowDialog.
''' </summary>
Public Class Form2

End Class
