' Stand-in for Excel's Sheets / Worksheets collection (Microsoft.Office.Interop.Excel): the sheets
' of one workbook, by 1-based position or by name.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    Public Class Sheets
        Private ReadOnly _classeur As Workbook
        Private ReadOnly _feuilles As New List(Of Worksheet)

        Friend Sub New(ByVal classeur As Workbook)
            _classeur = classeur
            For Each feuille As ClosedXML.Excel.IXLWorksheet In classeur.Classeur.Worksheets
                _feuilles.Add(New Worksheet(classeur, feuille))
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _feuilles.Count
            End Get
        End Property

        ''' <summary>A sheet by its position (from 1) or its name (case ignored, as Excel does).</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then
                    For Each feuille As Worksheet In _feuilles
                        If String.Equals(feuille.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return feuille
                    Next
                Else
                    Dim position As Integer = CInt(Index)
                    If position >= 1 AndAlso position <= _feuilles.Count Then Return _feuilles(position - 1)
                End If
                Throw New COMException("Invalid index.", &H8002000B)
            End Get
        End Property
    End Class

End Namespace
