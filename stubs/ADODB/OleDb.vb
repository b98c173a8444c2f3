' Stand-in for the Jet / ACE OLE DB provider for Excel behind System.Data.OleDb (a Windows
' component; Mono's System.Data.OleDb has no provider). The namespace OleDb at the global level
' is found before the project import System.Data, so "OleDb.OleDbConnection" in the code comes
' here. On the connection strings that name an Excel workbook it answers "select * from [Sheet$]"
' with the sheet's used range, read through the Excel stand-in's reader as ADODB.Connection does:
' HDR=YES (the default) takes the first row as column names, a blank or repeated one named F1, F2 ... by its
' position; HDR=NO names them all so and keeps every row as data; empty cells are DBNull.
Imports System.Data
Imports System.Data.Common
Imports System.Linq
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports ClosedXML.Excel

Namespace OleDb

    Public Class OleDbConnection
        Private ReadOnly _classeur As String
        Private ReadOnly _entete As Boolean = True

        Public Sub New(ByVal connectionString As String)
            Dim chaine As DbConnectionStringBuilder = ADODB.Connection.ChaineExcel(connectionString)
            Dim proprietes As String = ADODB.Connection.Valeur(chaine, "Extended Properties")
            _classeur = ADODB.Connection.Valeur(chaine, "Data Source")
            _entete = Not Regex.IsMatch(proprietes, "HDR\s*=\s*NO", RegexOptions.IgnoreCase)
        End Sub

        ''' <summary>The workbook is read on each Fill; there is nothing left open to close.</summary>
        Public Sub Close()
        End Sub

        ''' <summary>The used range of a sheet named "Sheet$", "'Poule A$'" or "Poule A$" as a table "Table".</summary>
        Friend Function LitFeuille(ByVal nomTable As String) As DataTable
            Dim nom As String = nomTable.Trim()
            If nom.Length > 1 AndAlso nom.StartsWith("'") AndAlso nom.EndsWith("'") Then nom = nom.Substring(1, nom.Length - 2).Replace("''", "'")
            ' A sheet's table name ends in "$"; one without it would be a named range.
            Dim estFeuille As Boolean = nom.EndsWith("$")
            If estFeuille Then nom = nom.Substring(0, nom.Length - 1)
            Dim table As New DataTable("Table")
            Dim classeur As XLWorkbook
            Try
                classeur = Microsoft.Office.Interop.Excel.Workbooks.LireClasseur(_classeur)
            Catch ex As COMException
                Throw New COMException(ex.Message, &H80004005)
            End Try
            Using classeur
                Dim feuille As IXLWorksheet = Nothing
                If Not estFeuille OrElse Not classeur.Worksheets.TryGetWorksheet(nom, feuille) Then
                    Throw New COMException("The sheet '" & nomTable & "' could not be found in '" & _classeur & "'.", &H80004005)
                End If
                Dim plage As IXLRange = feuille.RangeUsed()
                If plage Is Nothing Then Return table
                Dim lignes As List(Of IXLRangeRow) = plage.Rows().ToList()
                Dim premiere As Integer = If(_entete, 1, 0)
                For c As Integer = 1 To plage.ColumnCount()
                    Dim titre As String = If(_entete, lignes(0).Cell(c).GetFormattedString().Trim(), "")
                    If titre = "" OrElse table.Columns.Contains(titre) Then titre = "F" & c
                    table.Columns.Add(titre, TypeColonne(lignes.Skip(premiere).Select(Function(l) l.Cell(c))))
                Next
                For Each ligne As IXLRangeRow In lignes.Skip(premiere)
                    Dim valeurs(table.Columns.Count - 1) As Object
                    For c As Integer = 1 To table.Columns.Count
                        Dim cellule As IXLCell = ligne.Cell(c)
                        If cellule.IsEmpty() Then
                            valeurs(c - 1) = DBNull.Value
                        Else
                            Select Case table.Columns(c - 1).DataType
                                Case GetType(Double) : valeurs(c - 1) = cellule.GetDouble()
                                Case GetType(DateTime) : valeurs(c - 1) = cellule.GetDateTime()
                                Case GetType(Boolean) : valeurs(c - 1) = cellule.GetBoolean()
                                Case Else : valeurs(c - 1) = cellule.GetFormattedString()
                            End Select
                        End If
                    Next
                    table.Rows.Add(valeurs)
                Next
            End Using
            table.AcceptChanges()
            Return table
        End Function

        ''' <summary>Double, DateTime or Boolean when every filled cell of the column holds one; text otherwise.</summary>
        Private Shared Function TypeColonne(ByVal cellules As IEnumerable(Of IXLCell)) As Type
            Dim types As List(Of XLDataType) = cellules.Where(Function(c) Not c.IsEmpty()).Select(Function(c) c.DataType).Distinct().ToList()
            If types.Count = 1 Then
                Select Case types(0)
                    Case XLDataType.Number : Return GetType(Double)
                    Case XLDataType.DateTime : Return GetType(DateTime)
                    Case XLDataType.Boolean : Return GetType(Boolean)
                End Select
            End If
            Return GetType(String)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly _table As String
        Private ReadOnly _connexion As OleDbConnection

        Public ReadOnly Property TableMappings As New DataTableMappingCollection()

        ''' <summary>Only "select * from [table]" is understood.</summary>
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Dim m As Match = Regex.Match(selectCommandText, "^\s*select\s+\*\s+from\s+\[(.+)\]\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New COMException("Only ""select * from [table]"" is understood by this provider here.", &H80040E14)
            _table = m.Groups(1).Value
            _connexion = selectConnection
        End Sub

        ''' <summary>Adds the sheet to the data set as "Table" (or the name TableMappings gives it); returns its rows.</summary>
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Dim table As DataTable = _connexion.LitFeuille(_table)
            If TableMappings.Contains("Table") Then table.TableName = TableMappings("Table").DataSetTable
            dataSet.Tables.Add(table)
            Return table.Rows.Count
        End Function

        ''' <summary>Adds to the table the sheet's columns that it lacks, typed as Fill types them.</summary>
        Public Function FillSchema(ByVal dataTable As DataTable, ByVal schemaType As SchemaType) As DataTable
            For Each colonne As DataColumn In _connexion.LitFeuille(_table).Columns
                If Not dataTable.Columns.Contains(colonne.ColumnName) Then dataTable.Columns.Add(colonne.ColumnName, colonne.DataType)
            Next
            Return dataTable
        End Function
    End Class

End Namespace
