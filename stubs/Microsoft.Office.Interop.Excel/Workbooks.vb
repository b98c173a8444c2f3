' Stand-in for Excel's Workbooks collection (Microsoft.Office.Interop.Excel): Add makes a new
' workbook in memory, Open reads a real file (.xlsx/.xlsm through ClosedXML, .xls through
' ExcelDataReader, copied into a ClosedXML workbook), Close drops them all unsaved.
Imports System.IO
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel
Imports ExcelDataReader

Namespace Microsoft.Office.Interop.Excel

    Public Class Workbooks
        Private ReadOnly _app As Application
        Private ReadOnly _liste As New List(Of Workbook)
        Private _numero As Integer

        Friend Sub New(ByVal app As Application)
            _app = app
        End Sub

        ''' <summary>A new workbook with one empty sheet, made the active one.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            Dim classeur As New XLWorkbook()
            classeur.Worksheets.Add("Sheet1")
            _numero += 1
            Return Ajoute(New Workbook(_app, classeur, "Book" & _numero))
        End Function

        ''' <summary>Reads the workbook file and makes it the active one.</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Return Ajoute(New Workbook(_app, LireClasseur(Filename), Path.GetFileName(Filename)))
        End Function

        Public Sub Close()
            For Each classeur As Workbook In _liste
                classeur.Classeur.Dispose()
            Next
            _liste.Clear()
            _app.Activer(Nothing)
        End Sub

        Private Function Ajoute(ByVal classeur As Workbook) As Workbook
            _liste.Add(classeur)
            _app.Activer(classeur)
            Return classeur
        End Function

        ''' <summary>
        ''' Reads a workbook file into a ClosedXML workbook, choosing the reader by the file's first
        ''' bytes: a zip (PK) is an Open XML workbook, an OLE compound file (D0 CF 11 E0) an old .xls.
        ''' </summary>
        Friend Shared Function LireClasseur(ByVal chemin As String) As XLWorkbook
            If Not File.Exists(chemin) Then Throw New COMException("'" & chemin & "' could not be found.", &H800A03EC)
            Dim entete(3) As Byte
            Using flux As FileStream = File.Open(chemin, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                flux.Read(entete, 0, 4)
                flux.Position = 0
                If entete(0) = &H50 AndAlso entete(1) = &H4B Then
                    Dim copie As New MemoryStream()
                    flux.CopyTo(copie)
                    copie.Position = 0
                    Return New XLWorkbook(copie)
                End If
                If entete(0) = &HD0 AndAlso entete(1) = &HCF AndAlso entete(2) = &H11 AndAlso entete(3) = &HE0 Then
                    Return LireXls(flux)
                End If
            End Using
            Throw New COMException("'" & chemin & "' is not a workbook that can be read.", &H800A03EC)
        End Function

        ''' <summary>Copies every sheet of an .xls, cell by cell, into a new ClosedXML workbook.</summary>
        Private Shared Function LireXls(ByVal flux As Stream) As XLWorkbook
            Dim classeur As New XLWorkbook()
            Using lecteur As IExcelDataReader = ExcelReaderFactory.CreateBinaryReader(flux)
                Do
                    Dim feuille As IXLWorksheet = classeur.Worksheets.Add(lecteur.Name)
                    Dim ligne As Integer = 0
                    While lecteur.Read()
                        ligne += 1
                        For col As Integer = 0 To lecteur.FieldCount - 1
                            Dim valeur As Object = lecteur.GetValue(col)
                            If valeur IsNot Nothing Then Range.Ecrire(feuille.Cell(ligne, col + 1), valeur)
                        Next
                    End While
                Loop While lecteur.NextResult()
            End Using
            Return classeur
        End Function
    End Class

End Namespace
