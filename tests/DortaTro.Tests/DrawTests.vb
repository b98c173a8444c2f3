Imports System.Reflection
Imports Microsoft.Win32

' The draw of DortaTro's main window, driven through Form1 and ModTirage.
Public Class DrawTests

    Private Shared Function NewForm1(ParamArray Noms() As String) As Form1
        ' Language "1" makes Form1_Load open in French, as the language test in Form1Tests shows.
        Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "1")
        Dim f As New Form1
        ' Form1_Load is not public, so it is called through reflection with the form as sender, as
        ' the Load event would.
        f.GetType().GetMethod("Form1_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
        Dim d = Path.Combine(Path.GetTempPath(), "dortatro_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        ' gTab is shared program state, and clearing it drops what an earlier test left before the
        ' header is set.
        Array.Clear(gTab, 0, gTab.Length)
        gTab(0) = "Open" : gTab(2) = "M-66"
        f.CréeCatégorie(Path.Combine(d, "cat.chp"))
        For Each n In Noms
            f.AjouteConcurrent(n)
        Next
        Return f
    End Function

    <Fact>
    Public Sub The_spread_draw_is_a_draw_and_keeps_one_country_apart()
        Using f = NewForm1("A-FRA", "B-FRA", "C-BEL", "D-BEL", "E-GER", "F-ITA", "G-ESP", "H-NED")
            Assert.True(f.ChoisitType("81"))
            f.RadioRépartition.Checked = True
            Dim Pays As New HashSet(Of String)
            For k = 1 To 20
                Assert.True(f.FaitLeTirage())
                Dim Tirage = gTab.Skip(TIRAGEdeb).Take(8).ToArray()
                ' FindIndex and FindLastIndex give the two FRA positions among the eight, and \ 4
                ' maps 0-3 to 0 and 4-7 to 1: positions 1 and 6 give 0 and 1 and pass, while 1 and
                ' 3 give 0 and 0 and fail.
                Assert.NotEqual(Array.FindIndex(Tirage, Function(n) n.EndsWith("FRA")) \ 4, Array.FindLastIndex(Tirage, Function(n) n.EndsWith("FRA")) \ 4)
                Assert.NotEqual(Array.FindIndex(Tirage, Function(n) n.EndsWith("BEL")) \ 4, Array.FindLastIndex(Tirage, Function(n) n.EndsWith("BEL")) \ 4)
                ' The countries of each draw, such as "FRA BEL GER FRA ...", form one string, so
                ' at least two different strings over twenty draws show that the draw is not
                ' fixed.
                Pays.Add(String.Join(" ", Tirage.Select(Function(n) Split(n, "-")(1))))
            Next
            Assert.True(Pays.Count > 1)
        End Using
    End Sub

    <Fact>
    Public Sub A_table_code_not_offered_for_the_number_is_refused_by_the_draw()
        Using f = NewForm1("A-1", "B-2", "C-3", "D-4", "E-5", "F-6", "G-7", "H-8")
            Assert.True(f.ChoisitType("81"))
            ' The ninth name no longer fits the eight of "81", so the draw must refuse.
            f.AjouteConcurrent("I-9")
            Dialogs.Shown.Clear()
            Dim Fait As Boolean = True
            Dialogs.AnswerDialogs(Sub() Fait = f.FaitLeTirage())
            Assert.False(Fait)
            Assert.Contains(Dialogs.Shown, Function(s) s.Contains(TabLangCur(161)))
            ' The refused draw writes nothing: all sixteen slots from TIRAGEdeb stay empty.
            Assert.All(gTab.Skip(TIRAGEdeb).Take(16), Sub(n) Assert.Equal("", n))
        End Using
    End Sub

    <Fact>
    Public Sub A_2x3_draw_puts_its_six_names_in_slots_74_to_79()
        Using f = NewForm1("A-FRA", "B-FRA", "C-BEL", "D-BEL", "E-GER", "F-ITA")
            Assert.True(f.ChoisitType("62"))
            Assert.True(f.FaitLeTirage())
            Assert.Equal({"A-FRA", "B-FRA", "C-BEL", "D-BEL", "E-GER", "F-ITA"}, gTab.Skip(74).Take(6).OrderBy(Function(n) n).ToArray())
            Assert.Equal({"", ""}, {gTab(80), gTab(81)})
        End Using
    End Sub

    <Fact>
    Public Sub The_unchanged_draw_keeps_the_list_order_of_a_single_pool()
        Using f = NewForm1("AUBERT", "BAERT", "CONTI", "DIAZ", "EBERT")
            Assert.True(f.ChoisitType("50"))
            f.RadioInchangé.Checked = True
            Assert.True(f.FaitLeTirage())
            ' With RadioInchangé the five names come out in the order they were added.
            Assert.Equal({"AUBERT", "BAERT", "CONTI", "DIAZ", "EBERT"}, gTab.Skip(TIRAGEdeb).Take(5).ToArray())
        End Using
    End Sub
End Class
