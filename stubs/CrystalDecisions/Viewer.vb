' Stand-in for Crystal Reports' CrystalDecisions.Windows.Forms viewer: a control that shows the
' texts of the report given as its ReportSource.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly box As New Label With {.AutoSize = True, .UseMnemonic = False, .Location = New Point(8, 8), .BackColor = Color.White}
        Private src As Object

        Public Sub New()
            AutoScroll = True
            BackColor = Color.White
            Controls.Add(box)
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
