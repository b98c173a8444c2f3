' Stand-in for an OpenOffice text document (com.sun.star.text.TextDocument) and what the code
' reaches from it: its TextFrames (read from the template: the text boxes of an .odt's
' content.xml, or a plain text layout "name<TAB>text" a line), each frame's String, Text, text
' cursor and inserted pictures, and the window (getCurrentController.getFrame.getContainerWindow)
' whose setVisible(True) writes the frames to "template.txt" beside the template.
Imports System.IO
Imports System.IO.Compression
Imports System.Xml.Linq

Namespace com.sun.star

    Public Class TextDocument
        Private ReadOnly _modele As String
        Private ReadOnly _cadres As TextFrames
        Private ReadOnly _controleur As Controller

        Friend Sub New(ByVal modele As String)
            _modele = modele
            Dim lus As List(Of String()) = If(EstZip(modele), LireOdt(modele), Gabarit.LireTexte(modele, "Frame"))
            _cadres = New TextFrames(lus.Select(Function(c) New TextFrame(c(0), c(1))))
            _controleur = New Controller(Me)
        End Sub

        Public ReadOnly Property TextFrames As TextFrames
            Get
                Return _cadres
            End Get
        End Property

        Public Function getCurrentController() As Controller
            Return _controleur
        End Function

        ''' <summary>A GraphicObject for "com.sun.star.text.GraphicObject"; Nothing for another service.</summary>
        Public Function createInstance(ByVal ServiceSpecifier As String) As Object
            If ServiceSpecifier = "com.sun.star.text.GraphicObject" Then Return New GraphicObject()
            Return Nothing
        End Function

        Friend Sub Ecrire()
            Gabarit.Ecrire(_modele, _cadres.Liste.Select(Function(c) Gabarit.Ligne(c.Name, c.String, c.Images)))
        End Sub

        Private Shared Function EstZip(ByVal chemin As String) As Boolean
            Using flux As FileStream = File.OpenRead(chemin)
                Return flux.ReadByte() = &H50 AndAlso flux.ReadByte() = &H4B
            End Using
        End Function

        ''' <summary>The frames of an .odt that hold a text box: their draw:name and paragraphs (joined by line feeds).</summary>
        Private Shared Function LireOdt(ByVal chemin As String) As List(Of String())
            Dim draw As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:drawing:1.0"
            Dim txt As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:text:1.0"
            Dim cadres As New List(Of String())
            Using archive As ZipArchive = ZipFile.OpenRead(chemin)
                Using flux As Stream = archive.GetEntry("content.xml").Open()
                    For Each cadre As XElement In XDocument.Load(flux).Descendants(draw + "frame")
                        Dim boite As XElement = cadre.Element(draw + "text-box")
                        If boite Is Nothing Then Continue For
                        Dim paragraphes = boite.Elements().Where(Function(e) e.Name = txt + "p" OrElse e.Name = txt + "h").Select(Function(e) TexteDe(e, txt))
                        Dim nom As String = If(CStr(cadre.Attribute(draw + "name")), "Frame" & (cadres.Count + 1))
                        cadres.Add(New String() {nom, String.Join(vbLf, paragraphes)})
                    Next
                End Using
            End Using
            Return cadres
        End Function

        ''' <summary>The text of a paragraph: its text, spans and links, with text:s, text:tab and text:line-break.</summary>
        Private Shared Function TexteDe(ByVal element As XElement, ByVal txt As XNamespace) As String
            Dim s As String = ""
            For Each noeud As XNode In element.Nodes()
                If TypeOf noeud Is XText Then
                    s &= CType(noeud, XText).Value
                ElseIf TypeOf noeud Is XElement Then
                    Dim e As XElement = CType(noeud, XElement)
                    If e.Name = txt + "s" Then
                        s &= Space(If(CType(e.Attribute(txt + "c"), Integer?), 1))
                    ElseIf e.Name = txt + "tab" Then
                        s &= vbTab
                    ElseIf e.Name = txt + "line-break" Then
                        s &= vbLf
                    ElseIf e.Name.Namespace = txt Then
                        s &= TexteDe(e, txt)
                    End If
                End If
            Next
            Return s
        End Function
    End Class

    Public Class Controller
        Private ReadOnly _cadre As Frame

        Friend Sub New(ByVal document As TextDocument)
            _cadre = New Frame(document)
        End Sub

        Public Function getFrame() As Frame
            Return _cadre
        End Function
    End Class

    Public Class Frame
        Private ReadOnly _fenetre As Window

        Friend Sub New(ByVal document As TextDocument)
            _fenetre = New Window(document)
        End Sub

        Public Function getContainerWindow() As Window
            Return _fenetre
        End Function
    End Class

    Public Class Window
        Private ReadOnly _document As TextDocument

        Friend Sub New(ByVal document As TextDocument)
            _document = document
        End Sub

        ''' <summary>Showing the document is where its frames are written out beside the template.</summary>
        Public Sub setVisible(ByVal Visible As Boolean)
            If Visible Then _document.Ecrire()
        End Sub
    End Class

    Public Class TextFrames
        Friend ReadOnly Liste As List(Of TextFrame)

        Friend Sub New(ByVal cadres As IEnumerable(Of TextFrame))
            Liste = cadres.ToList()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Liste.Count
            End Get
        End Property

        Public ReadOnly Property ElementNames As Object()
            Get
                Return Liste.Select(Function(c) CObj(c.Name)).ToArray()
            End Get
        End Property

        Public Function getByIndex(ByVal Index As Integer) As TextFrame
            If Index < 0 OrElse Index >= Liste.Count Then Throw New ArgumentOutOfRangeException("Index", "com.sun.star.lang.IndexOutOfBoundsException")
            Return Liste(Index)
        End Function

        Public Function getByName(ByVal Name As String) As TextFrame
            Dim cadre As TextFrame = Liste.FirstOrDefault(Function(c) c.Name = Name)
            If cadre Is Nothing Then Throw New KeyNotFoundException("com.sun.star.container.NoSuchElementException: " & Name)
            Return cadre
        End Function

        ''' <summary>A frame by its name, as the automation bridge gives it for TextFrames(name).</summary>
        Default Public ReadOnly Property Item(ByVal Name As String) As TextFrame
            Get
                Return getByName(Name)
            End Get
        End Property
    End Class

    Public Class TextFrame
        Private ReadOnly _texte As Text
        Friend ReadOnly Images As New List(Of String)

        Friend Sub New(ByVal nom As String, ByVal texte As String)
            Name = nom
            [String] = texte
            _texte = New Text(Me)
        End Sub

        Public ReadOnly Property Name As String

        Private _chaine As String

        ''' <summary>The frame's text; setting it replaces the whole content, pictures included.</summary>
        Public Property [String] As String
            Get
                Return _chaine
            End Get
            Set(ByVal value As String)
                _chaine = value
                Images.Clear()
            End Set
        End Property

        Public Function getString() As String
            Return [String]
        End Function

        Public Function getText() As Text
            Return _texte
        End Function
    End Class

    Public Class Text
        Private ReadOnly _cadre As TextFrame

        Friend Sub New(ByVal cadre As TextFrame)
            _cadre = cadre
        End Sub

        Public Function createTextCursor() As TextCursor
            Return New TextCursor(_cadre)
        End Function

        ''' <summary>Puts a picture in the frame's text; the written file names its URL.</summary>
        Public Sub insertTextContent(ByVal xRange As TextCursor, ByVal xContent As Object, ByVal bAbsorb As Boolean)
            If bAbsorb Then _cadre.String = _cadre.String.Substring(0, xRange.Debut)
            If TypeOf xContent Is GraphicObject Then _cadre.Images.Add(CType(xContent, GraphicObject).GraphicURL)
        End Sub
    End Class

    Public Class TextCursor
        Private ReadOnly _cadre As TextFrame

        Friend Sub New(ByVal cadre As TextFrame)
            _cadre = cadre
        End Sub

        ''' <summary>Where the cursor's selection starts in the frame's text.</summary>
        Friend Debut As Integer

        ''' <summary>Moves to the end of the text; with bExpand the selection then runs from where it was to the end.</summary>
        Public Sub goToEnd(ByVal bExpand As Boolean)
            If Not bExpand Then Debut = _cadre.String.Length
        End Sub
    End Class

End Namespace
