' Stand-in for ADODB.Connection (Microsoft ActiveX Data Objects): opens the Jet / ACE OLE DB
' connection strings that name an Excel workbook ("Extended Properties=Excel ..."), reading the
' workbook with the Excel stand-in's reader, so that ADOX.Catalog can list its sheets. Errors
' are raised with ADO's numbers (3704 closed, 3705 already open, 3706 no such provider).
Imports System.Data.Common
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace ADODB

    Public Class Connection
        Private _classeur As XLWorkbook

        Public Property ConnectionString As String = ""

        ''' <summary>
        ''' Opens the connection: the provider must be Jet 4.0 or ACE on an Excel workbook
        ''' ("Data Source" the file, "Extended Properties" naming Excel).
        ''' </summary>
        Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "",
                        Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            If _classeur IsNot Nothing Then Throw New COMException("Operation is not allowed when the object is open.", &H800A0E79)
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            Dim chaine As DbConnectionStringBuilder = ChaineExcel(Me.ConnectionString)
            Try
                _classeur = Microsoft.Office.Interop.Excel.Workbooks.LireClasseur(Valeur(chaine, "Data Source"))
            Catch ex As COMException
                ' The provider reports a missing or unreadable file as E_FAIL.
                Throw New COMException(ex.Message, &H80004005)
            End Try
        End Sub

        Public Sub Close()
            If _classeur Is Nothing Then Throw New COMException("Operation is not allowed when the object is closed.", &H800A0E78)
            _classeur.Dispose()
            _classeur = Nothing
        End Sub

        ''' <summary>The workbook of an open connection, for ADOX.Catalog; error 3704 when closed.</summary>
        Friend ReadOnly Property Classeur As XLWorkbook
            Get
                If _classeur Is Nothing Then Throw New COMException("Operation is not allowed when the object is closed.", &H800A0E78)
                Return _classeur
            End Get
        End Property

        ''' <summary>
        ''' The parts of a Jet 4.0 or ACE connection string on an Excel workbook ("Extended Properties"
        ''' naming Excel); error 3706 for another provider.
        ''' </summary>
        Friend Shared Function ChaineExcel(ByVal connectionString As String) As DbConnectionStringBuilder
            Dim chaine As New DbConnectionStringBuilder()
            chaine.ConnectionString = connectionString
            Dim fournisseur As String = Valeur(chaine, "Provider")
            If Not (fournisseur.StartsWith("Microsoft.Jet.OLEDB", StringComparison.OrdinalIgnoreCase) OrElse
                    fournisseur.StartsWith("Microsoft.ACE.OLEDB", StringComparison.OrdinalIgnoreCase)) Then
                Throw New COMException("Provider cannot be found. It may not be properly installed.", &H800A0E7A)
            End If
            If InStr(Valeur(chaine, "Extended Properties"), "Excel", CompareMethod.Text) = 0 Then
                Throw New COMException("Only Excel workbooks can be opened by this provider here.", &H80004005)
            End If
            Return chaine
        End Function

        Friend Shared Function Valeur(ByVal chaine As DbConnectionStringBuilder, ByVal cle As String) As String
            Dim v As Object = Nothing
            If chaine.TryGetValue(cle, v) Then Return CStr(v).Trim()
            Return ""
        End Function
    End Class

End Namespace
