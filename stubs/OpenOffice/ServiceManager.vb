' Stand-in for OpenOffice's UNO service manager, reached by CreateObject("com.sun.star.ServiceManager")
' through its ProgId (the code also spells it "com.sun.star.serviceManager"; the name is matched
' without case). No OpenOffice runs here: its Desktop loads a template's text frames into a
' TextDocument (see TextDocument.vb).
Imports System.IO
Imports System.Runtime.InteropServices

Namespace com.sun.star

    <ProgId("com.sun.star.ServiceManager")>
    Public Class ServiceManager
        ''' <summary>The Desktop for "com.sun.star.frame.Desktop"; Nothing for a service it doesn't know, as UNO answers.</summary>
        Public Function createInstance(ByVal ServiceSpecifier As String) As Object
            If ServiceSpecifier = "com.sun.star.frame.Desktop" Then Return New Desktop()
            Return Nothing
        End Function
    End Class

    Public Class Desktop
        ''' <summary>
        ''' Opens the document at a file URL ("file:///C:/x/DocTab64.odt", "file:////home/x/a.odt"),
        ''' in a new hidden-until-shown window whatever the target frame, flags and arguments.
        ''' </summary>
        Public Function loadComponentFromURL(ByVal URL As String, ByVal TargetFrameName As String, ByVal SearchFlags As Integer, ByVal Arguments As Object()) As TextDocument
            Dim chemin As String = URL
            If chemin.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then
                chemin = Uri.UnescapeDataString(chemin.Substring(5)).TrimStart("/"c)
                If Not (chemin.Length > 1 AndAlso chemin(1) = ":"c) Then chemin = "/" & chemin
            End If
            If Not File.Exists(chemin) Then Throw New COMException("com.sun.star.lang.IllegalArgumentException: Unsupported URL <" & URL & ">", &H80020009)
            Return New TextDocument(chemin)
        End Function
    End Class

    ''' <summary>A picture to put in a text; the code sets its file URL, anchoring and size.</summary>
    Public Class GraphicObject
        Public Property GraphicURL As String
        Public Property AnchorType As Integer
        Public Property Width As Integer
        Public Property Height As Integer
    End Class

End Namespace
