Imports System.Reflection

' The results rows of the direct-elimination sheets: bout n keeps names, winner and score in row
' n - 1, from slot 801 + 4 * (n - 1) of the file, whether its names come from the sheet's Load or
' from a result.
Public Class ResultsRowTests

    ' A category of Nb competitors "Nn-FRA" in slots 74 on, written to a file of its own.
    Private Shared Sub NewCategory(Code As String, Nb As Integer)
        Dim d = Path.Combine(Path.GetTempPath(), "dortatro_rows_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        gPthFichCat = Path.Combine(d, "cat.chp")
        SetLang(1)
        ReDim gTab(1902)
        For i = 0 To 1902
            gTab(i) = ""
        Next
        gTab(0) = "Open" : gTab(2) = "M-66" : gTab(3) = Code : gTab(5) = "1"
        For i = 1 To Nb
            gTab(73 + i) = "N" & i & "-FRA"
        Next
        nConcurrents = Nb
        File.WriteAllLines(gPthFichCat, gTab)
        Title = gTab(0) : NomCat = gTab(2)
        RemoteActif = False
    End Sub

    ' Bout 2 (boxes 3 and 4) is won by N3: its row holds its result, and the rows of bout 1 and
    ' bout 4 keep their own pairs, in gTab and in the file.
    Private Shared Sub Bout2ThenRows(f As Form, Handler As String)
        f.Show()
        NomduRouge = "N3" : NomDuBlanc = "N4" : NomDuVainqueur = "N3"
        PointsDuVainqueur = "10" : PointsDuPerdant = "0"
        f.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {2})
        f.Close()
        Dim L = File.ReadAllLines(gPthFichCat)
        Assert.Equal({"N1", "N2"}, L.Skip(801).Take(2).ToArray())
        Assert.Equal({"N3", "N4", "N3", "10 / 0"}, L.Skip(805).Take(4).ToArray())
        Assert.Equal({"N7", "N8", ""}, L.Skip(813).Take(3).ToArray())
    End Sub

    <Fact>
    Public Sub Sheet_of_8_keeps_each_bout_in_its_own_results_row()
        NewCategory("8", 8)
        Bout2ThenRows(New FormTABINT8, "RangeDonDansTABINT8Rresults")
    End Sub

    <Fact>
    Public Sub Sheet_of_32_keeps_each_bout_in_its_own_results_row()
        NewCategory("32", 32)
        Bout2ThenRows(New FormTABINT32, "RangeDonDansTABINT32Rresults")
    End Sub

End Class
