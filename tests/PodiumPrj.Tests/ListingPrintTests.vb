Imports System.Reflection
Imports System.Text.RegularExpressions

' Button3 prints the ranks listing page after page: every line reaches the printed pages.
<Collection("PodiumPrj")>
Public Class ListingPrintTests

    <Fact>
    Public Sub Button3_prints_every_line_of_a_70_line_listing()
        Dim docs = Path.Combine(Path.GetTempPath(), "listing_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(docs)
        File.WriteAllLines(Path.Combine(docs, "PrintPodiumFile.txt"), Enumerable.Range(1, 70).Select(Function(i) "1 : NOM" & i))
        Module1.PathDocAimprimer = docs
        Dim ps = Path.Combine(docs, "listing.ps")
        Using f As New Form1
            ' Mono writes the printed pages (PostScript) to the file as well.
            f.PrintDocument1.PrinterSettings.PrintToFile = True
            f.PrintDocument1.PrinterSettings.PrintFileName = ps
            Dialogs.Shown.Clear()
            Dialogs.AnswerDialogs(Sub() f.GetType().GetMethod("Button3_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty}))
        End Using
        If Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            Assert.Contains(Dialogs.Shown, Function(s) s.Contains("No printers"))
            Return
        End If
        ' The pages show each line as [(1)31( )-22(:)…]TJ; what falls off a page is not written.
        Dim texte = Regex.Replace(File.ReadAllText(ps), "\)\s*-?[0-9.]*\s*\(", "")
        Dim lus = Regex.Matches(texte, "NOM(\d+)\)").Cast(Of Match)().Select(Function(m) CInt(m.Groups(1).Value)).Distinct().OrderBy(Function(n) n)
        Assert.Equal(Enumerable.Range(1, 70), lus)
    End Sub

End Class
