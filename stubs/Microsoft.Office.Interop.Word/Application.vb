' Stand-in for Word's Application and ApplicationClass (Microsoft.Office.Interop.Word): no Word
' runs here; its documents are the text shapes of their templates (see Documents), and showing
' Word (Visible = True) writes each document's shapes to a text file beside its template.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Word

    ''' <summary>The interface that holds Quit, which the code reaches by a cast to _Application.</summary>
    Public Interface _Application
        Sub Quit(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing,
                 Optional ByRef RouteDocument As Object = Nothing)
    End Interface

    Public Enum WdSaveOptions
        wdDoNotSaveChanges = 0
        wdSaveChanges = -1
        wdPromptToSaveChanges = -2
    End Enum

    <ProgId("Word.Application")>
    Public Class Application
        Implements _Application

        Private ReadOnly _documents As Documents
        Private _visible As Boolean

        Public Sub New()
            _documents = New Documents(Me)
        End Sub

        Public ReadOnly Property Documents As Documents
            Get
                Return _documents
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If value Then _documents.Ecrire()
            End Set
        End Property

        ''' <summary>Closes the documents without saving them, as Word does on Quit with no prompt.</summary>
        Public Sub Quit(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing,
                        Optional ByRef RouteDocument As Object = Nothing) Implements _Application.Quit
            _documents.Fermer()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

End Namespace
