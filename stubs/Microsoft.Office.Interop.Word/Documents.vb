' Stand-in for Word's Documents and Document (Microsoft.Office.Interop.Word): Add makes a
' document holding the text shapes of its template, read from the template's plain text layout
' (one shape a line, "name<TAB>text"); a binary .doc can't be read here and is refused.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Word

    Public Class Documents
        Private ReadOnly _app As Application
        Private ReadOnly _liste As New List(Of Document)

        Friend Sub New(ByVal app As Application)
            _app = app
        End Sub

        ''' <summary>The document last activated.</summary>
        Friend Property Actif As Document

        Public Function Add(Optional ByVal Template As Object = Nothing, Optional ByVal NewTemplate As Object = Nothing,
                            Optional ByVal DocumentType As Object = Nothing, Optional ByVal Visible As Object = Nothing) As Document
            Dim modele As String = If(Template Is Nothing, "", CStr(Template))
            Dim formes As New List(Of String())
            If modele <> "" Then
                If Not File.Exists(modele) Then Throw New COMException("This file could not be found. (" & modele & ")", &H800A1436)
                formes = Gabarit.LireTexte(modele, "Text Box ")
            End If
            Dim document As New Document(Me, modele, "Document" & (_liste.Count + 1), formes)
            _liste.Add(document)
            Return document
        End Function

        Friend Sub Ecrire()
            For Each document As Document In _liste
                document.Ecrire()
            Next
        End Sub

        Friend Sub Fermer()
            _liste.Clear()
            Actif = Nothing
        End Sub

        ''' <summary>Brings a document forward: once Word is shown, that is when its text is written out.</summary>
        Friend Sub Activer(ByVal document As Document)
            Actif = document
            If _app.Visible Then document.Ecrire()
        End Sub
    End Class

    Public Class Document
        Private ReadOnly _documents As Documents
        Private ReadOnly _modele As String
        Private ReadOnly _shapes As Shapes

        Friend Sub New(ByVal documents As Documents, ByVal modele As String, ByVal nom As String, ByVal formes As List(Of String()))
            _documents = documents
            _modele = modele
            Name = nom
            _shapes = New Shapes(formes.Select(Function(f) New ZoneDeTexte(f(0), f(1))))
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property Shapes As Shapes
            Get
                Return _shapes
            End Get
        End Property

        Public Sub Activate()
            _documents.Activer(Me)
        End Sub

        ''' <summary>Writes the shapes beside the template (DocTab64.doc.txt), or in the temporary folder without one.</summary>
        Friend Sub Ecrire()
            Dim chemin As String = If(_modele = "", Path.Combine(Path.GetTempPath(), Name), _modele)
            Gabarit.Ecrire(chemin, _shapes.Zones.Select(Function(z) Gabarit.Ligne(z.Name, z.TextFrame.TextRange.Text, z.Images)))
        End Sub
    End Class

End Namespace
