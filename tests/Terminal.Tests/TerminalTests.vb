Imports System.Reflection
Imports System.Windows.Forms

' The jobs of Terminal, driven through FormMain's and the viewers' own handlers.
Public Class TerminalTests

    'FormMain's load sets the language of the texts before anything opens
    Public Sub New()
        Terminal.ModLangages.SetLang(2)
    End Sub

    Private Shared Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "term_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    Private Shared Sub Invoke(o As Object, name As String, ParamArray args As Object())
        o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(o, args)
    End Sub

    Private Shared Function Field(o As Object, name As String) As Object
        Return o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    Private Shared Sub SetField(o As Object, name As String, value As Object)
        o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(o, value)
    End Sub

    'A .chp file of 1903 lines: title, category, type code, n competitors
    Private Shared Function NewChp(dir As String, code As String, n As Integer) As String
        Dim t(1902) As String
        For i = 0 To 1902 : t(i) = "" : Next
        t(0) = "Open" : t(2) = "-66kg" : t(3) = code : t(4) = "20261214100000"
        For i = 0 To n - 1 : t(10 + i) = "NOM" & i & " Prénom-CLUB" : Next
        For i = 74 To 137 : t(i) = "T" & i : Next
        Dim p = Path.Combine(dir, "cat.chp")
        File.WriteAllLines(p, t, System.Text.Encoding.UTF8)
        Return p
    End Function

    <Fact>
    Public Sub CallRoom_prp_files_land_on_their_mats_and_are_deleted()
        Dim d = NewDir()
        File.WriteAllLines(Path.Combine(d, "a.prp"), {"Cadets -66kg$3", "", "DUPONT Jean-Lyon", "MARTIN Paul-Nice", "", "DURAND Luc-Paris", "PETIT Marc-Metz", "", "", ""})
        Using f As New Terminal.FormMain
            SetField(f, "DossierMaitre", d)
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Dim frm = CType(Field(f, "frm"), Terminal.FormFensatia)
            Assert.Equal("Cadets -66kg", frm.Lab_Cat_3.Text)
            Assert.Equal("DUPONT J.-Lyon", frm.Lab_NomR_3.Text)
            Assert.Equal("MARTIN P.-Nice", frm.Lab_NomB_3.Text)
            Assert.Equal("DURAND L.-Paris", frm.Lab_NomR_P3.Text)
            Assert.False(File.Exists(Path.Combine(d, "a.prp")))
            File.WriteAllLines(Path.Combine(d, "b.prp"), {"Minimes$1", "", "A B-X", "C D-Y", "", "E F-Z", "G H-W", "", "", ""})
            File.WriteAllLines(Path.Combine(d, "c.prp"), {"Juniors$8", "", "I J-X", "K L-Y", "", "M N-Z", "O P-W", "", "", ""})
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Assert.Equal("Minimes", frm.Lab_Cat_1.Text)
            Assert.Equal("Juniors", frm.Lab_Cat_8.Text)
            Assert.Equal("Cadets -66kg", frm.Lab_Cat_3.Text)
            Assert.Empty(Directory.GetFiles(d, "*.prp"))
        End Using
    End Sub

    <Fact>
    Public Sub Repechage_double_click_moves_the_name_on()
        Using f As New Terminal.Form64RIrep
            f.TextBox3.Text = "NOM3 P."
            Invoke(f, "TextBox1_DoubleClick", f.TextBox3, EventArgs.Empty)
            Assert.Equal("NOM3 P.", f.TextBox66.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("DUPONT Jean-Lyon", "DUPONT J.")>
    <InlineData("  MARTIN   paul ", "MARTIN P.")>
    <InlineData("SEUL", "SEUL")>
    <InlineData("", "")>
    Public Sub Renvoie_1Nom_1lettrePrénom_keeps_the_name_and_the_initial(given As String, expected As String)
        Assert.Equal(expected, Terminal.ModInit.Renvoie_1Nom_1lettrePrénom(given))
    End Sub

    <Fact>
    Public Sub Results_go_to_gTab_from_801_four_lines_a_bout_and_back()
        Terminal.Moduletestparam.gTab = Enumerable.Repeat("", 1903).ToArray()
        Dim r(1, 3) As String
        r(1, 0) = "R" : r(1, 1) = "B" : r(1, 2) = "R" : r(1, 3) = "10 / 0"
        Terminal.ModInit.SauveResultsDsgTab(r)
        Assert.Equal("R", Terminal.Moduletestparam.gTab(805))
        Assert.Equal("10 / 0", Terminal.Moduletestparam.gTab(808))
        Dim back(1, 3) As String
        Terminal.ModInit.ChargegTabresults(back)
        Assert.Equal("B", back(1, 1))
    End Sub

    <Fact>
    Public Sub Competitors_are_counted_to_the_first_empty_line_without_empty_places()
        Terminal.Moduletestparam.gTab = Enumerable.Repeat("", 1903).ToArray()
        For i = 10 To 14 : Terminal.Moduletestparam.gTab(i) = "X" : Next
        Terminal.Moduletestparam.gTab(12) = "- - - - - - - - - - - - - - - - -"
        Assert.Equal(4, Terminal.ModInit.intNb_De_Concurrents())
    End Sub
End Class
