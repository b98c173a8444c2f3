' Stand-in for Excel's Application object (Microsoft.Office.Interop.Excel): no Excel runs here,
' the workbooks are opened, read and written in memory by ClosedXML (see Workbooks).
' CreateObject("Excel.Application") finds this class by its ProgId.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly _workbooks As Workbooks
        Private _actif As Workbook

        Public Sub New()
            _workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ''' <summary>The workbook last opened, added or activated; Nothing once all are closed.</summary>
        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return _actif
            End Get
        End Property

        ''' <summary>The sheets of the active workbook, as Excel gives them.</summary>
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return ClasseurActif().Worksheets
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return ClasseurActif().ActiveSheet
            End Get
        End Property

        ''' <summary>Closes every workbook without saving, as Excel does when it quits.</summary>
        Public Sub Quit()
            _workbooks.Close()
        End Sub

        Friend Sub Activer(ByVal classeur As Workbook)
            _actif = classeur
        End Sub

        Private Function ClasseurActif() As Workbook
            If _actif Is Nothing Then Throw New COMException("No workbook is open.", &H800A03EC)
            Return _actif
        End Function
    End Class

End Namespace
