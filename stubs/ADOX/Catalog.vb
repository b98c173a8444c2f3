' Stand-in for ADOX.Catalog, Tables and Table (ADO Extensions for DDL and Security): set on an open
' ADODB.Connection to an Excel workbook, its Tables are the workbook's sheets and named ranges
' as the Jet / ACE provider names them: "Sheet1$", "'Poule A$'" (quoted when the name holds
' other than letters, digits and "_", or starts with a digit), a workbook name as it is, a
' sheet-level name as "Sheet1$Name"; sorted by name as the provider lists them.
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace ADOX

    Public Class Catalog
        Private _connexion As ADODB.Connection

        Public Property ActiveConnection As Object
            Get
                Return _connexion
            End Get
            Set(ByVal value As Object)
                If Not TypeOf value Is ADODB.Connection Then Throw New COMException("Arguments are of the wrong type, are out of acceptable range, or are in conflict with one another.", &H800A0BB9)
                _connexion = CType(value, ADODB.Connection)
            End Set
        End Property

        Public ReadOnly Property Tables As Tables
            Get
                If _connexion Is Nothing Then Throw New COMException("Operation is not allowed when the object is closed.", &H800A0E78)
                Dim classeur As XLWorkbook = _connexion.Classeur
                Dim noms As New List(Of String)
                For Each feuille As IXLWorksheet In classeur.Worksheets
                    noms.Add(NomFeuille(feuille.Name))
                    For Each nom As IXLDefinedName In feuille.DefinedNames
                        noms.Add(NomFeuille(feuille.Name) & nom.Name)
                    Next
                Next
                For Each nom As IXLDefinedName In classeur.DefinedNames
                    noms.Add(nom.Name)
                Next
                noms.Sort(StringComparer.OrdinalIgnoreCase)
                Return New Tables(noms.Select(Function(n) New Table(n)))
            End Get
        End Property

        ''' <summary>"Sheet1" gives "Sheet1$"; "Poule A" gives "'Poule A$'".</summary>
        Private Shared Function NomFeuille(ByVal nom As String) As String
            Dim simple As Boolean = nom.All(Function(c) Char.IsLetterOrDigit(c) OrElse c = "_"c) AndAlso Not Char.IsDigit(nom(0))
            If simple Then Return nom & "$"
            Return "'" & nom.Replace("'", "''") & "$'"
        End Function
    End Class

    Public Class Tables
        Implements IEnumerable

        Private ReadOnly _tables As List(Of Table)

        Friend Sub New(ByVal tables As IEnumerable(Of Table))
            _tables = tables.ToList()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _tables.GetEnumerator()
        End Function
    End Class

    Public Class Table
        Friend Sub New(ByVal nom As String)
            Name = nom
        End Sub

        Public ReadOnly Property Name As String
    End Class

End Namespace
