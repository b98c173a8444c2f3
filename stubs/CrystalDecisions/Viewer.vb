' Stand-in for Crystal Reports' CrystalDecisions.Windows.Forms viewer: a control that shows the
' texts of the report given as its ReportSource.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
                                                   .WordWrap = False, .Dock = DockStyle.Fill, .BackColor = Color.White}
        Private src As Object

        Public Sub New()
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
                    box.Lines = rep.Lines().ToArray()
                Else
                    box.Text = ""
                End If
            End Set
        End Property

        ''' <summary>The texts on show.</summary>
        Public Overrides Property Text As String
            Get
                Return box.Text
            End Get
            Set(ByVal value As String)
                box.Text = value
            End Set
        End Property
    End Class

End Namespace
