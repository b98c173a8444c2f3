' Stand-in for Excel's Range (Microsoft.Office.Interop.Excel): one cell of a ClosedXML sheet,
' whose Value reads and writes the cell with the types Excel hands over (Nothing, Double,
' String, Boolean, Date, error codes as Integer).
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Range
        Private ReadOnly _cellule As IXLCell

        Friend Sub New(ByVal cellule As IXLCell)
            _cellule = cellule
        End Sub

        Public Property Value As Object
            Get
                Dim v As XLCellValue = _cellule.Value
                Select Case v.Type
                    Case XLDataType.Blank : Return Nothing
                    Case XLDataType.Boolean : Return v.GetBoolean()
                    Case XLDataType.Number : Return v.GetNumber()
                    Case XLDataType.Text : Return v.GetText()
                    Case XLDataType.DateTime : Return v.GetDateTime()
                    Case XLDataType.TimeSpan : Return v.GetTimeSpan().TotalDays
                    Case Else : Return CodeErreur(v.GetError())
                End Select
            End Get
            Set(ByVal valeur As Object)
                Ecrire(_cellule, valeur)
            End Set
        End Property

        ''' <summary>Puts a .NET value in a cell: numbers, dates, booleans and text keep their type.</summary>
        Friend Shared Sub Ecrire(ByVal cellule As IXLCell, ByVal valeur As Object)
            Select Case True
                Case valeur Is Nothing OrElse TypeOf valeur Is DBNull : cellule.Value = Blank.Value
                Case TypeOf valeur Is Boolean : cellule.Value = CBool(valeur)
                Case TypeOf valeur Is Date : cellule.Value = CDate(valeur)
                Case TypeOf valeur Is TimeSpan : cellule.Value = CType(valeur, TimeSpan)
                Case TypeOf valeur Is String : cellule.Value = CStr(valeur)
                Case IsNumeric(valeur) AndAlso Not TypeOf valeur Is Char : cellule.Value = CDbl(valeur)
                Case Else : cellule.Value = valeur.ToString()
            End Select
        End Sub

        ''' <summary>The Integer that Excel gives for an error cell (CVErr: &amp;H800A0000 plus the xlErr code).</summary>
        Private Shared Function CodeErreur(ByVal erreur As XLError) As Integer
            Dim code As Integer
            Select Case erreur
                Case XLError.NullValue : code = 2000
                Case XLError.DivisionByZero : code = 2007
                Case XLError.IncompatibleValue : code = 2015
                Case XLError.CellReference : code = 2023
                Case XLError.NameNotRecognized : code = 2029
                Case XLError.NumberInvalid : code = 2036
                Case Else : code = 2042
            End Select
            Return &H800A0000 Or code
        End Function
    End Class

End Namespace
