' Stand-in for Crystal Reports' CrystalDecisions.CrystalReports.Engine namespace. A typed report
' (a ReportClass) names its layout resource; the layout is plain text embedded beside the report
' class, one line per section or object, in index order:
'     Section <Name>
'     Text <Name> <width in twips> <color name or #RRGGBB> [@<line>[.<column>]] [design-time text]
'     Line <Name>          (any other word: a non-text object, e.g. Line, Box, Picture)
' Blank lines and lines starting with ' or # are skipped. Objects before the first Section line go
' into a section named Section1. The optional @line.column places a text for the view, the print
' and the export: texts of one section that share a line number come out on one line, by column;
' texts without a place follow, one a line.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Reflection
Imports System.Text
Imports CrystalDecisions.[Shared]

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportObject
        Public Property Name As String = ""
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Property Text As String = ""
        Public Property Color As Color = Color.Black
        ''' <summary>Width in twips, as in the layout.</summary>
        Public Property Width As Integer
        Friend Place As Integer = -1
    End Class

    ''' <summary>Report objects in index order; Item takes an index or an object name.</summary>
    Public Class ReportObjects
        Private ReadOnly lst As New List(Of ReportObject)

        Friend Sub Add(ByVal o As ReportObject)
            lst.Add(o)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return lst.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Object) As ReportObject
            Get
                If TypeOf index Is String Then
                    For Each o In lst
                        If String.Equals(o.Name, CStr(index), StringComparison.OrdinalIgnoreCase) Then Return o
                    Next
                    Throw New IndexOutOfRangeException("No report object named " & CStr(index))
                End If
                Return lst(CInt(index))
            End Get
        End Property

        Friend Function All() As List(Of ReportObject)
            Return lst
        End Function
    End Class

    Public Class Section
        Public Property Name As String = ""
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class Sections
        Private ReadOnly lst As New List(Of Section)

        Friend Sub Add(ByVal s As Section)
            lst.Add(s)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                Return lst(index)
            End Get
        End Property

        Friend Function All() As List(Of Section)
            Return lst
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
        Public ReadOnly Property ReportObjects As New ReportObjects

        ''' <summary>Reads a layout (see the top of this file).</summary>
        Friend Shared Function Parse(ByVal layout As TextReader) As ReportDefinition
            Dim def As New ReportDefinition
            Dim sec As Section = Nothing
            Dim line As String = layout.ReadLine()
            While line IsNot Nothing
                Dim t = line.Trim()
                If t <> "" AndAlso Not t.StartsWith("'") AndAlso Not t.StartsWith("#") Then
                    Dim p = t.Split(New Char() {" "c, ControlChars.Tab}, 5, StringSplitOptions.RemoveEmptyEntries)
                    If p(0).Equals("Section", StringComparison.OrdinalIgnoreCase) Then
                        sec = New Section With {.Name = If(p.Length > 1, p(1), "")}
                        def.Sections.Add(sec)
                    Else
                        If sec Is Nothing Then
                            sec = New Section With {.Name = "Section1"}
                            def.Sections.Add(sec)
                        End If
                        Dim o As ReportObject
                        If p(0).Equals("Text", StringComparison.OrdinalIgnoreCase) Then
                            Dim txt As New TextObject With {.Name = p(1)}
                            If p.Length > 2 Then txt.Width = CInt(p(2))
                            If p.Length > 3 Then txt.Color = If(p(3).StartsWith("#"), ColorTranslator.FromHtml(p(3)), Color.FromName(p(3)))
                            ' The design-time text keeps its own inner spaces.
                            If p.Length > 4 AndAlso p(4).StartsWith("@") Then
                                Dim rest = p(4).Split(New Char() {" "c}, 2)
                                Dim lc = rest(0).Substring(1).Split("."c)
                                txt.Place = CInt(lc(0)) * 1000 + If(lc.Length > 1, CInt(lc(1)), 0)
                                If rest.Length > 1 Then txt.Text = rest(1)
                            ElseIf p.Length > 4 Then
                                txt.Text = p(4)
                            End If
                            o = txt
                        Else
                            o = New ReportObject With {.Name = If(p.Length > 1, p(1), p(0))}
                        End If
                        sec.ReportObjects.Add(o)
                        def.ReportObjects.Add(o)
                    End If
                End If
                line = layout.ReadLine()
            End While
            Return def
        End Function
    End Class

    ''' <summary>A report: its layout, its texts, their export, print and view.</summary>
    Public Class ReportDocument
        Inherits Component

        Private def As ReportDefinition
        Private resName As String
        Private fullResName As String

        Public Overridable Property ResourceName As String
            Get
                If resName Is Nothing Then Return Me.GetType().Name & ".rpt"
                Return resName
            End Get
            Set(ByVal value As String)
                resName = value
            End Set
        End Property

        Public Overridable Property NewGenerator As Boolean

        Public Overridable Property FullResourceName As String
            Get
                If fullResName Is Nothing Then Return Me.GetType().Namespace & "." & ResourceName
                Return fullResName
            End Get
            Set(ByVal value As String)
                fullResName = value
            End Set
        End Property

        ''' <summary>Sections and objects, read from the layout resource on first use.</summary>
        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                If def Is Nothing Then def = LoadLayout()
                Return def
            End Get
        End Property

        Private Function LoadLayout() As ReportDefinition
            Dim asm As Assembly = Me.GetType().Assembly
            Dim st As Stream = asm.GetManifestResourceStream(FullResourceName)
            If st Is Nothing Then
                ' A report class compiled into another part sits under that part's root namespace.
                For Each n In asm.GetManifestResourceNames()
                    If n.EndsWith("." & ResourceName, StringComparison.OrdinalIgnoreCase) Then st = asm.GetManifestResourceStream(n) : Exit For
                Next
            End If
            If st Is Nothing Then Throw New FileNotFoundException("Report layout not found: " & FullResourceName, ResourceName)
            Using r As New StreamReader(st, Encoding.UTF8)
                Return ReportDefinition.Parse(r)
            End Using
        End Function

        ''' <summary>The report's lines of text, section by section, a blank line between sections.</summary>
        Friend Function Lines() As List(Of String)
            Dim res As New List(Of String)
            For Each s In ReportDefinition.Sections.All()
                Dim n = res.Count
                Dim txts = s.ReportObjects.All().OfType(Of TextObject)().Where(Function(t) t.Text IsNot Nothing AndAlso t.Text.Trim() <> "").ToList()
                ' OrderBy keeps the index order of texts on the same place.
                For Each grp In txts.Where(Function(t) t.Place >= 0).OrderBy(Function(t) t.Place).GroupBy(Function(t) t.Place \ 1000)
                    res.Add(String.Join("   ", grp.Select(Function(t) t.Text)))
                Next
                res.AddRange(txts.Where(Function(t) t.Place < 0).Select(Function(t) t.Text))
                If res.Count > n Then res.Add("")
            Next
            Return res
        End Function

        ''' <summary>Ends the report's use; the texts kept in memory go with Dispose.</summary>
        Public Sub Close()
        End Sub

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            If formatType <> ExportFormatType.PortableDocFormat Then Throw New NotSupportedException("Export format " & formatType.ToString() & " is not supported")
            File.WriteAllBytes(fileName, PdfWriter.Write(Lines()))
        End Sub

        ''' <summary>Prints the texts; startPageN = endPageN = 0 prints every page.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim txt = Lines()
            Dim nxt As Integer = 0
            Using doc As New PrintDocument
                doc.DocumentName = ResourceName
                doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
                doc.PrinterSettings.Collate = collated
                If startPageN > 0 Then
                    doc.PrinterSettings.PrintRange = PrintRange.SomePages
                    doc.PrinterSettings.FromPage = startPageN
                    doc.PrinterSettings.ToPage = If(endPageN >= startPageN, endPageN, startPageN)
                End If
                Using f As New Font("Arial", 10)
                    AddHandler doc.BeginPrint, Sub(s, e) nxt = 0
                    AddHandler doc.PrintPage,
                        Sub(s, e)
                            ' Mono draws on a printer's page in points (1/72 in) whatever its PageUnit: scaled by
                            ' 0.72, the page is drawn in the hundredths of an inch of its margins.
                            e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
                            Dim y As Single = e.MarginBounds.Top
                            Dim h = f.GetHeight(e.Graphics)
                            While nxt < txt.Count AndAlso y + h <= e.MarginBounds.Bottom
                                e.Graphics.DrawString(txt(nxt), f, Brushes.Black, e.MarginBounds.Left, y)
                                y += h
                                nxt += 1
                            End While
                            e.HasMorePages = nxt < txt.Count
                        End Sub
                    doc.Print()
                End Using
            End Using
        End Sub
    End Class

    ''' <summary>A typed report: a ReportDocument whose subclass names its layout resource.</summary>
    Public Class ReportClass
        Inherits ReportDocument
    End Class

    ''' <summary>Writes the lines into a small PDF (A4, Helvetica 10 pt, 60 lines a page).</summary>
    Friend NotInheritable Class PdfWriter
        Private Sub New()
        End Sub

        Friend Shared Function Write(ByVal lines As List(Of String)) As Byte()
            Const PerPage As Integer = 60
            Dim pages As New List(Of List(Of String))
            For i = 0 To Math.Max(lines.Count - 1, 0) Step PerPage
                pages.Add(lines.GetRange(i, Math.Min(PerPage, Math.Max(lines.Count - i, 0))))
            Next
            ' The font's WinAnsiEncoding is Windows-1252 (it holds the en dash that Latin-1 lacks).
            Dim ansi = Encoding.GetEncoding(1252)
            Dim ms As New MemoryStream
            Dim offsets As New List(Of Long)
            Dim put = Sub(s As String)
                          Dim b = ansi.GetBytes(s)
                          ms.Write(b, 0, b.Length)
                      End Sub
            Dim obj = Sub(body As String)
                          offsets.Add(ms.Position)
                          put(offsets.Count & " 0 obj" & vbLf & body & vbLf & "endobj" & vbLf)
                      End Sub
            put("%PDF-1.4" & vbLf)
            ' 1: catalog, 2: pages, 3: font, then a page and its content per page.
            Dim kids As New StringBuilder
            For p = 0 To pages.Count - 1
                kids.Append(4 + 2 * p).Append(" 0 R ")
            Next
            obj("<< /Type /Catalog /Pages 2 0 R >>")
            obj("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pages.Count & " >>")
            obj("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            For p = 0 To pages.Count - 1
                Dim c As New StringBuilder("BT /F1 10 Tf 12 TL 50 800 Td" & vbLf)
                For Each l In pages(p)
                    c.Append("(").Append(Escape(l)).Append(") Tj T*").Append(vbLf)
                Next
                c.Append("ET")
                obj("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                obj("<< /Length " & ansi.GetByteCount(c.ToString()) & " >>" & vbLf & "stream" & vbLf & c.ToString() & vbLf & "endstream")
            Next
            Dim xref = ms.Position
            Dim x As New StringBuilder("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                x.Append(o.ToString("0000000000")).Append(" 00000 n ").Append(vbLf)
            Next
            x.Append("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            put(x.ToString())
            Return ms.ToArray()
        End Function

        ''' <summary>PDF string escapes; the encoding turns characters outside Windows-1252 into '?'.</summary>
        Private Shared Function Escape(ByVal s As String) As String
            Dim b As New StringBuilder
            For Each ch In s
                Select Case ch
                    Case "\"c, "("c, ")"c : b.Append("\"c).Append(ch)
                    Case ChrW(0) To ChrW(31) : b.Append(" "c)
                    Case Else : b.Append(ch)
                End Select
            Next
            Return b.ToString()
        End Function
    End Class

End Namespace
