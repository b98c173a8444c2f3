' Stand-in for Crystal Reports' CrystalDecisions.Windows.Forms viewer: a control that shows the
' texts of the report given as its ReportSource, with the viewer's Print and Export buttons (the
' report's PrintToPrinter, and ExportToDisk to a PDF file the user names).
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.[Shared]

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        ' The texts scroll under the buttons.
        Private ReadOnly box As New TextBox With {.Multiline = True, .ReadOnly = True, .TabStop = False, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .BorderStyle = BorderStyle.None, .BackColor = Color.White}
        Private ReadOnly bar As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private src As Object

        Public Sub New()
            BackColor = Color.White
            Controls.Add(box)
            Controls.Add(bar)
            bar.Items.Add("Print", Nothing, Sub(s, e) TryCast(src, ReportDocument)?.PrintToPrinter(1, False, 0, 0))
            bar.Items.Add("Export", Nothing, AddressOf ExportClick)
        End Sub

        Private Sub ExportClick(ByVal sender As Object, ByVal e As EventArgs)
            Dim rep = TryCast(src, ReportDocument)
            If rep Is Nothing Then Return
            Using dlg As New SaveFileDialog With {.Filter = "PDF (*.pdf)|*.pdf", .DefaultExt = "pdf", .FileName = Path.GetFileNameWithoutExtension(rep.ResourceName) & ".pdf"}
                If dlg.ShowDialog(Me) = DialogResult.OK Then rep.ExportToDisk(ExportFormatType.PortableDocFormat, dlg.FileName)
            End Using
        End Sub

        ''' <summary>The report shown.</summary>
        Public Property ReportSource As Object
            Get
                Return src
            End Get
            Set(ByVal value As Object)
                src = value
                Dim rep = TryCast(value, ReportDocument)
                If rep IsNot Nothing Then
                    box.Text = String.Join(Environment.NewLine, rep.Lines())
                Else
                    box.Text = ""
                End If
            End Set
        End Property
    End Class

End Namespace
