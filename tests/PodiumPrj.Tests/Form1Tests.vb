Imports System.Reflection
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

' The jobs of PodiumPrj's window, driven through Form1's own handlers and the report modules.
<Collection("PodiumPrj")>
Public Class Form1Tests

    ''' <summary>
    ''' Registry key holding the program's settings; Podiums points its DerFichier value at a test
    ''' folder for the run of Button1 and then puts the earlier value back.
    ''' </summary>
    Private Const Clé As String = "HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice"

    ''' <summary>
    ''' A GUID in "N" form (32 hex digits, no dashes) makes every folder new, so no test sees
    ''' another's files; the folders are left in place afterwards.
    ''' </summary>
    Private Shared Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "podium_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ' A finished category file: 1903 slots, title 0, category 2, table type 3, date 4, draw from 74,
    ' round one panel from 266, places where the table type keeps them.
    Friend Shared Function Chp(dir As String, nom As String, typ As String, places() As String, Optional debut As Integer = -1) As String
        ' Slots 0 to 1902 make 1903 lines, and each starts as an empty string, so any slot not
        ' filled below is an empty line in the file.
        Dim L(1902) As String
        For i = 0 To 1902 : L(i) = "" : Next
        L(0) = "Open de Test" : L(1) = nom & ".chp" : L(2) = nom : L(3) = typ : L(4) = "20261214100000"
        ' Each place goes to three spots: the list from 10, the draw from 74 and the round one
        ' panel from 266; with 4 places these are 10–13, 74–77 and 266–269.
        For i = 0 To UBound(places)
            L(10 + i) = places(i) : L(74 + i) = places(i) : L(266 + i) = places(i)
        Next
        ' Without an explicit start, the result block begins at a slot chosen by table type: "20"
        ' gives 270, "62" 304, "81" 296 and any other type 350, so a "40" file with 4 places holds
        ' them at 350–353.
        If debut < 0 Then debut = If(typ = "20", 270, If(typ = "62", 304, If(typ = "81", 296, 350)))
        ' These writes come after the ones above, so where the result block overlaps the panel
        ' from 266 the places written here are what stays in the file.
        For i = 0 To UBound(places) : L(debut + i) = places(i) : Next
        Dim p = Path.Combine(dir, nom & ".chp")
        File.WriteAllLines(p, L)
        Return p
    End Function

    ''' <summary>
    ''' Always eight names, and each carries k: Noms(3) gives "C3 NOM1" to "C3 NOM8", so every
    ''' category's entries can be told apart in the report texts.
    ''' </summary>
    Private Shared Function Noms(k As Integer) As String()
        Return Enumerable.Range(1, 8).Select(Function(j) "C" & k & " NOM" & j).ToArray()
    End Function

    ''' <summary>
    ''' With no arguments given, the call passes (f, EventArgs.Empty) as an event handler's sender
    ''' and args; a method that takes other parameters must get them explicitly. An unknown name
    ''' makes GetMethod return Nothing and the call fail.
    ''' </summary>
    Private Shared Sub Invoke(f As Object, name As String, ParamArray args() As Object)
        If args.Length = 0 Then args = {f, EventArgs.Empty}
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    Private Shared Function Field(f As Object, name As String) As Object
        Return f.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>
    ''' The cast assumes every report object is a TextObject. Position i in the list is report
    ''' object i, which the tests read as fixed slots: title at 0, category names at 2 + 5k, place
    ''' labels from 42 + 4k.
    ''' </summary>
    Private Shared Function Texts(rep As Object) As List(Of String)
        Dim objs = CType(rep, ReportDocument).ReportDefinition.ReportObjects
        Return Enumerable.Range(0, objs.Count).Select(Function(i) CType(objs(i), TextObject).Text).ToList()
    End Function

    ' Runs a job, choosing OK in the folder dialog (on the folder it starts from) and closing every other modal window.
    Friend Shared Sub AvecDialogues(action As Action)
        ' A Windows Forms timer ticks on the UI thread, so its ticks run only while the action
        ' pumps messages, for example inside a modal ShowDialog.
        Dim t As New Timer With {.Interval = 100}
        ' Counts the ticks each folder dialog has been seen, so OK is pressed on the fourth one,
        ' about 400 ms after it appears.
        Dim vus As New Dictionary(Of Form, Integer)
        AddHandler t.Tick, Sub()
                               ' ToList takes a snapshot of OpenForms, because closing a form
                               ' inside the loop changes that collection.
                               For Each w As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not w.Modal Then Continue For
                                   Dim ok = w.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "OK")
                                   ' A modal form with a TreeView and an "OK" button is treated as
                                   ' the folder dialog; every other modal form is recorded and
                                   ' closed.
                                   If w.Controls.OfType(Of TreeView).Any() AndAlso ok IsNot Nothing Then
                                       ' The dialog selects its starting folder once shown; OK comes a few ticks later.
                                       vus(w) = If(vus.ContainsKey(w), vus(w), 0) + 1
                                       If vus(w) >= 4 Then ok.PerformClick()
                                   Else
                                       ' msgbox_text is read by reflection only if the form has
                                       ' such a private field; otherwise the entry is "Title|"
                                       ' with nothing after the bar.
                                       Dim msg = w.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       Dialogs.Shown.Add(w.Text & "|" & If(msg Is Nothing, "", CStr(msg.GetValue(w))))
                                       w.Close()
                                   End If
                               Next
                           End Sub
        ' The timer is stopped and disposed in Finally even when the action throws, so no ticks
        ' reach the next test.
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ' Button1 on a folder: the podium preview, the two listing files, Button3/Button4 yellow.
    Private Shared Function Podiums(dossier As String, docs As String) As Form1
        ' GetValue returns the "" default when the value is missing but Nothing when the key
        ' itself is missing, which is why the restore below uses If(avant, "").
        Dim avant = My.Computer.Registry.GetValue(Clé, "DerFichier", "")
        My.Computer.Registry.SetValue(Clé, "DerFichier", dossier)
        Module1.PathDocAimprimer = docs
        Dim f As New Form1
        ' Load runs before Shown is cleared, so any window it opens does not count in the test's
        ' totals.
        Invoke(f, "Form1_Load")
        Dialogs.Shown.Clear()
        Try
            ' The folder dialog is confirmed on the folder it starts from; the tests expect that
            ' folder to be the dossier set in DerFichier above.
            AvecDialogues(Sub() Invoke(f, "Button1_Click"))
        Finally
            My.Computer.Registry.SetValue(Clé, "DerFichier", If(avant, ""))
        End Try
        ' The form is returned undisposed; each caller's Using block disposes it.
        Return f
    End Function

    <Fact>
    Public Sub Button1_shows_the_podiums_and_writes_the_listings()
        Dim d = NewDir(), docs = NewDir()
        Chp(d, "Minimes -46kg", "40", {"MARTIN Luc", "BERNARD Paul", "PETIT Hugo", "DURAND Léo"})
        Chp(d, "Cadets -60kg", "81", {"ROUX Jean", "FAURE Marc", "BLANC Noé", "GIRARD Tom", "MOREL Eric", "FOURNIER Yves"})
        ' notes.txt is not a .chp file and must not become a podium.
        File.WriteAllText(Path.Combine(d, "notes.txt"), "x")
        Using f = Podiums(d, docs)
            Dim t = Texts(Field(f, "rept1"))
            Assert.Equal("Open de Test", t(0))
            ' Each category: its name at 2 + 5k, then places 1, 2, 3, 3 with their labels.
            For k = 0 To 1
                ' The two categories may come in either order, so the expected names are chosen
                ' from the category read at 2 + 5k. Cadets has six places, but the podium shows
                ' only four.
                Dim cat = t(2 + 5 * k)
                Dim attendu = If(cat = "Minimes -46kg", {"MARTIN Luc", "BERNARD Paul", "PETIT Hugo", "DURAND Léo"}, {"ROUX Jean", "FAURE Marc", "BLANC Noé", "GIRARD Tom"})
                Assert.Equal(attendu, t.Skip(3 + 5 * k).Take(4).ToArray())
                Assert.Equal({"1 -", "2 -", "3 -", "3 -"}, t.Skip(42 + 4 * k).Take(4).ToArray())
            Next
            Dim liste = File.ReadAllLines(Path.Combine(docs, "PrintPodiumFile.txt"))
            Assert.Contains("* * * Minimes -46kg * * * ", liste)
            Assert.Contains("4 : DURAND Léo", liste)
            ' The listing keeps every place of the "81" file, so the fifth place, FOURNIER Yves,
            ' is there with label 5 even though the podium omits it.
            Assert.Contains("5 : FOURNIER Yves", liste)
            Assert.True(File.Exists(Path.Combine(docs, "PrintFIFile.txt")))
            Assert.Equal(Drawing.Color.Yellow, f.Button3.BackColor)
            Assert.Equal(Drawing.Color.Yellow, f.Button4.BackColor)
            ' Two categories fit one view, so the Form2 preview opens once.
            Assert.Equal(1, Dialogs.Shown.Where(Function(s) s.StartsWith("Form2|")).Count())
        End Using
    End Sub

    <Fact>
    Public Sub Button1_skips_files_that_are_not_complete_chp()
        Dim d = NewDir(), docs = NewDir()
        Chp(d, "Seniors", "20", {"A1", "B1"})
        ' Copying and then deleting leaves Juniors only with a capitalised .CHP extension; its
        ' winner A2 must still be listed, so the extension is matched without regard to case.
        File.Copy(Chp(d, "Juniors", "20", {"A2", "B2"}), Path.Combine(d, "Juniors.CHP"))
        File.Delete(Path.Combine(d, "Juniors.chp"))
        ' Only five lines, far short of the 1903 of a finished file, so this file must be skipped.
        File.WriteAllLines(Path.Combine(d, "Court.chp"), {"Open", "", "Court", "20", "20261214100000"})
        Using f = Podiums(d, docs)
            Dim liste = File.ReadAllLines(Path.Combine(docs, "PrintPodiumFile.txt"))
            Assert.Contains("1 : A1", liste)
            Assert.Contains("1 : A2", liste)
            Assert.DoesNotContain(liste, Function(l) l.Contains("Court"))
        End Using
    End Sub

    ' The four UBound ranges of TabPodiums: up to 40 entries on rept1, 65 on rept3, 80 on rept1 and rept2, more on rept3 and rept4.
    <Theory>
    <InlineData(2, "rept1", "", 1)>
    <InlineData(9, "rept3", "", 1)>
    <InlineData(14, "rept1 rept2", "(1 / 2)", 2)>
    <InlineData(17, "rept3 rept4", "(1 / 2)", 2)>
    Public Sub Button1_spreads_the_podiums_by_their_number(n As Integer, repts As String, titre1 As String, vues As Integer)
        Dim d = NewDir(), docs = NewDir()
        For k = 0 To n - 1 : Chp(d, "Cat" & k.ToString("00"), "40", Noms(k).Take(4).ToArray()) : Next
        Using f = Podiums(d, docs)
            ' Texts of every report named in repts are pooled, because a category may land on
            ' either report of a two-view layout.
            Dim tous = repts.Split(" "c).SelectMany(Function(r) Texts(Field(f, r))).ToList()
            For k = 0 To n - 1
                Assert.Contains("Cat" & k.ToString("00"), tous)
                Assert.Contains("C" & k & " NOM4", tous)
            Next
            ' Slot 74 of the first report is the page title: empty when one view holds everything,
            ' "(1 / 2)" when the podiums need two.
            Assert.Equal(titre1, Texts(Field(f, repts.Split(" "c)(0)))(74))
            Assert.Equal(vues, Dialogs.Shown.Where(Function(s) s.StartsWith("Form2|")).Count())
        End Using
    End Sub

    <Theory>
    <InlineData("20", 2, 270)>
    <InlineData("30", 3, 350)>
    <InlineData("40", 4, 350)>
    <InlineData("61", 6, 350)>
    <InlineData("62", 3, 304)>
    <InlineData("81", 6, 296)>
    Public Sub ExtraitP1P2P3P4P5P6DeTbChp_picks_the_podium_of_each_table_type(typ As String, n As Integer, debut As Integer)
        Dim d = NewDir()
        Dim places = Enumerable.Range(1, n).Select(Function(i) "P" & i).ToArray()
        ' The start slot is passed explicitly, so each type's expected start is pinned here
        ' independently of Chp's default.
        Dim tb = File.ReadAllLines(Chp(d, "Cat", typ, places, debut))
        Using f As New Form1
            ' The table goes both into TbTemp and as the argument. With PointBigTabPodiums at -1
            ' and BigTabPodiums Nothing, the listing starts fresh: the header lands at index 2 and
            ' place 1 at index 3.
            f.GetType().GetField("TbTemp", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, tb)
            f.GetType().GetField("PointBigTabPodiums", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, -1)
            Module1.BigTabPodiums = Nothing
            Invoke(f, "ExtraitP1P2P3P4P5P6DeTbChp", New Object() {tb})
            For i = 1 To n
                Assert.Equal("P" & i, Field(f, "P" & i))
            Next
            Assert.Equal("* * * Cat * * * ", Module1.BigTabPodiums(2))
            Assert.Equal("1 : P1", Module1.BigTabPodiums(3))
        End Using
    End Sub

    <Fact>
    Public Sub ExtraitP1P2P3P4P5P6DeTbChp_adds_nothing_without_a_winner()
        Dim d = NewDir()
        ' The first place is empty, so there is no winner; the listing must stay Nothing rather
        ' than get a header.
        Dim tb = File.ReadAllLines(Chp(d, "Cat", "40", {"", "P2"}))
        Using f As New Form1
            f.GetType().GetField("TbTemp", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, tb)
            f.GetType().GetField("PointBigTabPodiums", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, -1)
            Module1.BigTabPodiums = Nothing
            Invoke(f, "ExtraitP1P2P3P4P5P6DeTbChp", New Object() {tb})
            Assert.Null(Module1.BigTabPodiums)
        End Using
    End Sub

    <Fact>
    Public Sub Button3_prints_the_ranks_listing_or_says_there_is_no_printer()
        Dim docs = NewDir()
        ' 150 lines are too many for one page, so a printed run yields at least two preview pages.
        File.WriteAllLines(Path.Combine(docs, "PrintPodiumFile.txt"), Enumerable.Range(1, 150).Select(Function(i) "1 : NOM " & i))
        Module1.PathDocAimprimer = docs
        Using f As New Form1
            ' PreviewPrintController keeps the pages in memory instead of sending them to paper,
            ' and GetPreviewPageInfo returns them afterwards.
            Dim apercu As New Drawing.Printing.PreviewPrintController
            f.PrintDocument1.PrintController = apercu
            Dialogs.Shown.Clear()
            Dialogs.AnswerDialogs(Sub() Invoke(f, "Button3_Click"))
            ' Mono prints, even to a preview, only with a printer installed (e.g. the CUPS-PDF one).
            If Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
                Assert.Contains(Dialogs.Shown, Function(s) s.Contains("No printers"))
            Else
                Assert.True(apercu.GetPreviewPageInfo().Length >= 2)
            End If
        End Using
    End Sub

    <Fact>
    Public Sub Button4_without_listing_says_the_file_is_missing()
        ' A fresh folder has no PrintFIFile.txt, so Button4 must say that this file is missing.
        Module1.PathDocAimprimer = NewDir()
        Using f As New Form1
            Dialogs.Shown.Clear()
            Dialogs.AnswerDialogs(Sub() Invoke(f, "Button4_Click"))
            Assert.Contains(Dialogs.Shown, Function(s) s.Contains("PrintFIFile.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub ButtonSortiePDF_writes_one_pdf_per_chp_named_after_it()
        Dim d = NewDir()
        Chp(d, "Minimes -46kg", "40", {"MARTIN Luc", "BERNARD Paul", "PETIT Hugo", "DURAND Léo"})
        Chp(d, "Cadets -60kg", "81", {"ROUX Jean", "FAURE Marc", "BLANC Noé", "GIRARD Tom", "MOREL Eric", "FOURNIER Yves", "LAMBERT Axel", "BONNET Rémi"})
        Module1.strPathDesChp = d
        Using f As New Form1
            Invoke(f, "Form1_Load")
            Dialogs.Shown.Clear()
            AvecDialogues(Sub() Invoke(f, "ButtonSortiePDF_Click"))
        End Using
        ' Encoding 28591 is ISO-8859-1, one character per byte, so the raw PDF can be searched as
        ' text and "é" in "Rémi" matches its single Latin-1 byte.
        Dim pdf = File.ReadAllText(Path.Combine(d, "Cadets -60kg.pdf"), Text.Encoding.GetEncoding(28591))
        Assert.StartsWith("%PDF-1.4", pdf)
        Assert.Contains("(BONNET Rémi)", pdf)
        Assert.Contains("(Cadets -60kg)", pdf)
        Assert.Contains("MARTIN Luc", File.ReadAllText(Path.Combine(d, "Minimes -46kg.pdf"), Text.Encoding.GetEncoding(28591)))
        ' The closing message names both PDF files at once.
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("Cadets -60kg.pdf") And s.Contains("Minimes -46kg.pdf"))
    End Sub

    ' Each panel and result slot holds its own number: the result read from slot n comes out in the PDF.
    <Theory>
    <InlineData("641", 1216)>
    <InlineData("643", 820)>
    <InlineData("325", 932)>
    <InlineData("165", 342)>
    <InlineData("164", 342)>
    Public Sub ButtonSortiePDF_puts_each_result_on_the_sheet(typ As String, slot As Integer)
        Dim d = NewDir()
        Dim p = Chp(d, "Cat" & typ, typ, Noms(1))
        Dim L = File.ReadAllLines(p)
        ' Slots 266 to 1600 each hold their own number, overwriting the places written by Chp, so
        ' the number in the PDF shows which slot the sheet read: type "641" must show "<1216>".
        For i = 266 To 1600 : L(i) = "<" & i & ">" : Next
        File.WriteAllLines(p, L)
        Module1.strPathDesChp = d
        Using f As New Form1
            Invoke(f, "Form1_Load")
            AvecDialogues(Sub() Invoke(f, "ButtonSortiePDF_Click"))
        End Using
        Dim pdf = File.ReadAllText(Path.Combine(d, "Cat" & typ & ".pdf"), Text.Encoding.GetEncoding(28591))
        Assert.Contains("<" & slot & ">", pdf)
    End Sub

    <Fact>
    Public Sub ButtonImpDossier_prints_each_start_sheet_or_says_there_is_no_printer()
        Dim d = NewDir()
        Chp(d, "Minimes -46kg", "40", {"MARTIN Luc", "BERNARD Paul", "PETIT Hugo", "DURAND Léo"})
        Module1.strPathDesChp = d
        Using f As New Form1
            Invoke(f, "Form1_Load")
            Dialogs.Shown.Clear()
            AvecDialogues(Sub() Invoke(f, "ButtonImpDossier_Click"))
        End Using
        If Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            Assert.Contains(Dialogs.Shown, Function(s) s.Contains("No printers"))
        Else
            ' With a printer installed, printing the start sheets opens no message at all.
            Assert.Empty(Dialogs.Shown)
        End If
    End Sub

    <Fact>
    Public Sub ButtonStats_totals_the_medals_of_a_listing()
        Dim p = Path.Combine(NewDir(), "PrintPodiumFile.txt")
        ' Medals counted: two "1 :" (A, F), one "2 :" (B) and two "3 :" (C, D). "3 : " has no name
        ' and is not counted, and "5 : E" is not a medal, which gives a total of 5.
        File.WriteAllLines(p, {"           ", "Open  12/14/2026", "* * * Cat * * * ", "1 : A", "2 : B", "3 : C", "3 : D", "5 : E", "3 : ", "1 : F"})
        Using f As New Form1
            Dim res = CStr(f.GetType().GetMethod("TotalMédailles", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {p}))
            ' Lines of the result are separated by Chr(13) only, with no line feed.
            Assert.Equal("1 : 2" & Chr(13) & "2 : 1" & Chr(13) & "3 : 2" & Chr(13) & "Total : 5", res)
        End Using
    End Sub

    <Fact>
    Public Sub Button2_closes_the_program()
        Using f As New Form1
            f.Show()
            Invoke(f, "Button2_Click")
            ' Either outcome counts as closed: the form disposed or just hidden.
            Assert.True(f.IsDisposed OrElse Not f.Visible)
        End Using
    End Sub

End Class
