' Stand-in for Excel's Workbook (Microsoft.Office.Interop.Excel): one workbook held in memory
' as a ClosedXML XLWorkbook, with its sheets and its active sheet.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Workbook
        Private ReadOnly _app As Application
        Private ReadOnly _feuilles As Sheets
        Private _feuilleActive As Worksheet

        Friend Sub New(ByVal app As Application, ByVal classeur As XLWorkbook, ByVal nom As String)
            _app = app
            Me.Classeur = classeur
            Me.Name = nom
            _feuilles = New Sheets(Me)
            Dim active As IXLWorksheet = classeur.Worksheets.FirstOrDefault(Function(f) f.TabActive)
            _feuilleActive = _feuilles.Item(If(active Is Nothing, 1, active.Position))
        End Sub

        Friend ReadOnly Property Classeur As XLWorkbook

        Public ReadOnly Property Name As String

        Public ReadOnly Property Sheets As Sheets
            Get
                Return _feuilles
            End Get
        End Property

        ''' <summary>
        ''' Gives the same collection as Sheets in this stub, unlike Excel, where Sheets also holds
        ''' chart sheets and Worksheets holds only worksheets.
        ''' </summary>
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return _feuilles
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return _feuilleActive
            End Get
        End Property

        Public Sub Activate()
            _app.Activer(Me)
        End Sub

        Friend Sub ActiverFeuille(ByVal feuille As Worksheet)
            _feuilleActive = feuille
            Activate()
        End Sub
    End Class

End Namespace
