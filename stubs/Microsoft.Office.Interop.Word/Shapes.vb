' Stand-in for Word's Shapes, Shape, TextFrame, Range and InlineShapes
' (Microsoft.Office.Interop.Word): a document's text boxes; each is a Shape of type msoTextBox
' and also its own TextFrame, whose TextRange.Text holds its text.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Word

    Public Class Shapes
        Implements IEnumerable

        Friend ReadOnly Zones As List(Of ZoneDeTexte)

        Friend Sub New(ByVal zones As IEnumerable(Of ZoneDeTexte))
            Me.Zones = zones.ToList()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Zones.Count
            End Get
        End Property

        ''' <summary>A shape by its name or its position (from 1).</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Shape
            Get
                If TypeOf Index Is String Then
                    Dim zone As ZoneDeTexte = Zones.FirstOrDefault(Function(z) z.Name = CStr(Index))
                    If zone IsNot Nothing Then Return zone
                ElseIf CInt(Index) >= 1 AndAlso CInt(Index) <= Zones.Count Then
                    Return Zones(CInt(Index) - 1)
                End If
                Throw New COMException("The item with the specified name wasn't found.", &H80004005)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Zones.GetEnumerator()
        End Function
    End Class

    Public Interface Shape
        Property Name As String
        ReadOnly Property TextFrame As TextFrame
        ReadOnly Property Type As Global.Microsoft.Office.Core.MsoShapeType
    End Interface

    Public Interface TextFrame
        ReadOnly Property TextRange As Range
        ''' <summary>-1 (msoTrue) when the frame holds text, else 0.</summary>
        ReadOnly Property HasText As Integer
    End Interface

    Public Class Range
        Private ReadOnly _zone As ZoneDeTexte

        Friend Sub New(ByVal zone As ZoneDeTexte)
            _zone = zone
        End Sub

        ''' <summary>The shape's text; writing it replaces the text and the pictures put in it.</summary>
        Public Property Text As String
            Get
                Return _zone.Texte
            End Get
            Set(ByVal value As String)
                _zone.Texte = value
                _zone.Images.Clear()
            End Set
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return New InlineShapes(_zone)
            End Get
        End Property
    End Class

    Public Class InlineShapes
        Private ReadOnly _zone As ZoneDeTexte

        Friend Sub New(ByVal zone As ZoneDeTexte)
            _zone = zone
        End Sub

        ''' <summary>Puts a picture after the text of the shape; the written file names its path.</summary>
        Public Sub AddPicture(ByVal FileName As String, Optional ByVal LinkToFile As Object = Nothing,
                              Optional ByVal SaveWithDocument As Object = Nothing, Optional ByVal Range As Object = Nothing)
            _zone.Images.Add(FileName)
        End Sub
    End Class

    ''' <summary>A text box of the document: the one object behind its Shape and its TextFrame.</summary>
    Friend Class ZoneDeTexte
        Implements Shape, TextFrame

        Friend Texte As String
        Friend ReadOnly Images As New List(Of String)

        Friend Sub New(ByVal nom As String, ByVal texte As String)
            Name = nom
            Me.Texte = texte
        End Sub

        Public Property Name As String Implements Shape.Name

        Public ReadOnly Property TextFrame As TextFrame Implements Shape.TextFrame
            Get
                Return Me
            End Get
        End Property

        ''' <summary>Every shape of a document here is a text box.</summary>
        Public ReadOnly Property Type As Global.Microsoft.Office.Core.MsoShapeType Implements Shape.Type
            Get
                Return Global.Microsoft.Office.Core.MsoShapeType.msoTextBox
            End Get
        End Property

        Public ReadOnly Property TextRange As Range Implements TextFrame.TextRange
            Get
                Return New Range(Me)
            End Get
        End Property

        Public ReadOnly Property HasText As Integer Implements TextFrame.HasText
            Get
                Return If(String.IsNullOrEmpty(Texte), 0, -1)
            End Get
        End Property
    End Class

End Namespace

' Stand-in for the shape type of the Office core library (Microsoft.Office.Core), which Word's
' Shape.Type returns.
Namespace Microsoft.Office.Core

    Public Enum MsoShapeType
        msoTextBox = 17
    End Enum

End Namespace
