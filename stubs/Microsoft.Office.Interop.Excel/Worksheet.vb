' Stand-in for Excel's Worksheet (Microsoft.Office.Interop.Excel): one sheet of a ClosedXML
' workbook; Cells(row, column) gives the cell to read or write.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Worksheet
        Private ReadOnly _classeur As Workbook

        Friend Sub New(ByVal classeur As Workbook, ByVal feuille As IXLWorksheet)
            _classeur = classeur
            Me.Feuille = feuille
        End Sub

        Friend ReadOnly Property Feuille As IXLWorksheet

        Public ReadOnly Property Name As String
            Get
                Return Feuille.Name
            End Get
        End Property

        ''' <summary>Makes this sheet the active sheet, and its workbook the active workbook.</summary>
        Public Sub Activate()
            _classeur.ActiverFeuille(Me)
        End Sub

        ''' <summary>The cell at a row number and a column number or letters ("A", "AB").</summary>
        Public ReadOnly Property Cells(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Range
            Get
                If TypeOf ColumnIndex Is String Then Return New Range(Feuille.Cell(CInt(RowIndex), CStr(ColumnIndex)))
                Return New Range(Feuille.Cell(CInt(RowIndex), CInt(ColumnIndex)))
            End Get
        End Property
    End Class

End Namespace
