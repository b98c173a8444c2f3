Imports System.Reflection

' The halves A and B of the 128 sheet, through their own handlers. The forms are built but not
' shown; their boxes hold what the half would show.
Public Class Tabint128Tests

    Const Vide As String = "- - - - - - - - - - - - - - - - -"

    ' A 128 category file with gTab as the sheet finds it when the main window opens it.
    Private Shared Function NewCategory() As String
        Dim d = Path.Combine(Path.GetTempPath(), "dortatro_128_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Dim Fich = Path.Combine(d, "cat.chp")
        SetLang(1)
        ReDim gTab(1902)
        For i = 0 To 1902
            gTab(i) = ""
        Next
        gTab(0) = "Open" : gTab(2) = "M-100" : gTab(3) = "128" : gTab(5) = "1"
        File.WriteAllLines(Fich, gTab)
        gPthFichCat = Fich
        Title = gTab(0) : NomCat = gTab(2)
        Return Fich
    End Function

    Private Shared Function Box(f As Form, n As Integer) As String
        Return f.Controls.Find("TextBox" & n, True)(0).Text
    End Function

    Private Shared Sub Click(f As Form, Handler As String, Ctrl As String)
        Dim c = f.Controls.Find(Ctrl, True)(0)
        f.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, {c, EventArgs.Empty})
    End Sub

    ' B's Load shows the names drawn into B's slots (202 on), the club code beside each, and the
    ' dashes in the empty places.
    <Fact>
    Public Sub B_Load_shows_the_names_drawn_in_B()
        NewCategory()
        gTab(202) = "ROUX-FRA-L1" : gTab(204) = "SOREL-BEL-L2"
        Using f As New FormTABINT128B
            f.FormTABINT128B_Load(f, EventArgs.Empty)
            Assert.Equal({"ROUX", Vide, "SOREL"}, {Box(f, 1), Box(f, 2), Box(f, 3)})
            Assert.Equal({"FRA", "BEL"}, {Box(f, 146), Box(f, 148)})
        End Using
    End Sub

    ' A bout label of B runs the bout through the call screen and the scoreboard: the winner goes
    ' into the next box, the results row of the bout into gTab and the file.
    <Fact>
    Public Sub B_bout_moves_the_winner_on_and_writes_its_results_row()
        Dim Fich = NewCategory()
        gTab(10) = "CARON-FRA" : gTab(11) = "DUVAL-BEL"
        boolJudoNouvRegle = True : Scoreboard_Judo_Clavier = True
        Using f As New FormTABINT128B
            f.Controls.Find("TextBox3", True)(0).Text = "CARON"
            f.Controls.Find("TextBox4", True)(0).Text = "DUVAL"
            Dim t = SheetFaultTests.Tableau(FormMatchJUDO1024.Bleu)
            t.Start()
            Click(f, "Lab33_Click", "Lab34")
            t.Stop()
            Assert.Equal("DUVAL", Box(f, 66))
        End Using
        ' Bout 34 is row 33: gTab(900 + 4 * 33) on.
        Assert.Equal({"CARON-FRA", "DUVAL-BEL", "DUVAL"}, gTab.Skip(1032).Take(3).ToArray())
        Assert.Equal("DUVAL", File.ReadAllLines(Fich)(1034))
    End Sub

    ' Bouts 121 to 124 end the halves: A's bout 121 puts its winner in its own box 125 and in the
    ' semi-final box 9 of the main sheet that shows the half, its loser in the main sheet's
    ' repechage box 16.
    <Fact>
    Public Sub A_bout_121_feeds_the_main_sheet()
        NewCategory()
        Using Main As New FormTABINT128, f As New FormTABINT128A
            f.Owner = Main
            f.Controls.Find("TextBox121", True)(0).Text = "ARNAUD"
            f.Controls.Find("TextBox122", True)(0).Text = Vide
            Click(f, "Lab1_Click", "Lab121")
            Assert.Equal({"ARNAUD", "ARNAUD", ""}, {Box(f, 125), Box(Main, 9), Box(Main, 16)})
        End Using
    End Sub

    ' Under Mono a half shown again runs its Load again. A name moved on half A, the half left by
    ' its close box (shown from the 128 sheet's button A) and loaded again: the move is still
    ' there, over the panel a bout of half A saved before.
    <Fact>
    Public Sub A_move_on_half_A_stays_when_the_half_is_shown_again()
        NewCategory()
        gTab(138) = "ROUX-FRA" : gTab(315) = "TextBox65$"
        Dim A As FormTABINT128A = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each h In Application.OpenForms.OfType(Of FormTABINT128A)().Where(Function(m) m.Visible).ToList()
                                   GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(h.Controls("TextBox1"), {EventArgs.Empty})
                                   A = h : h.Close()
                               Next
                           End Sub
        Using s As New FormTABINT128
            t.Start()
            Click(s, "ButtonTab_Click", "ButtonTab_A")
            t.Stop()
        End Using
        A.FormTABINT128A_Load(A, EventArgs.Empty)
        Assert.Equal("ROUX", Box(A, 65))
    End Sub

End Class
