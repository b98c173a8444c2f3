Imports System.Reflection

' The jobs of the bracket and pool sheets, through the sheets' own handlers and the modules they
' call. The forms are built but not shown; their boxes hold what the sheet would show.
Public Class SheetTests

    Const Vide As String = "- - - - - - - - - - - - - - - - -"

    ' A category file with gTab as the sheets find it when the main window opens them.
    Private Shared Function NewCategory(Code As String, Discipline As String) As String
        Dim d = Path.Combine(Path.GetTempPath(), "dortatro_sheets_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Dim Fich = Path.Combine(d, "cat.chp")
        SetLang(1)
        ReDim gTab(1902)
        For i = 0 To 1902
            gTab(i) = ""
        Next
        gTab(0) = "Open" : gTab(2) = "M-66" : gTab(3) = Code : gTab(5) = Discipline
        File.WriteAllLines(Fich, gTab)
        gPthFichCat = Fich
        Title = gTab(0) : NomCat = gTab(2)
        strCodeDuTableauDePoulesEnCours = ""
        int_num_de_Poule_en_cours = 0
        Return Fich
    End Function

    Private Shared Sub Click(f As Object, Handler As String, Ctrl As String)
        Dim c = CType(f, Form).Controls.Find(Ctrl, True)(0)
        f.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, {c, EventArgs.Empty})
    End Sub

    Private Shared Function Box(f As Form, n As Integer) As String
        Return f.Controls.Find("TextBox" & n, True)(0).Text
    End Function

    Private Shared Sub SetBox(f As Form, n As Integer, Texte As String)
        f.Controls.Find("TextBox" & n, True)(0).Text = Texte
    End Sub

    ' A bye goes through by itself: the competitor takes the winner box, the empty place
    ' goes to the repechage box of the bout, and the result reaches the file.
    <Fact>
    Public Sub A_bye_advances_into_the_next_round_and_the_file()
        Dim Fich = NewCategory("84", "1")
        Using f As New Form8DR
            SetBox(f, 1, "AUBERT") : SetBox(f, 2, Vide)
            Click(f, "Label1_Click", "Label1")
            Assert.Equal("AUBERT", Box(f, 9))
            Assert.Equal(Vide, Box(f, 16))
            Assert.Equal("xxxxx / xxxxx", Box(f, 22))
        End Using
        Dim L = File.ReadAllLines(Fich)
        Assert.Equal({"AUBERT", Vide, "AUBERT"}, L.Skip(801).Take(3).ToArray())
    End Sub

    ' A double-click moves the competitor into the next round box of his pair.
    <Fact>
    Public Sub Double_click_moves_a_competitor_to_the_next_round()
        NewCategory("163", "1")
        Using f As New Form64DRF
            SetBox(f, 5, "BRUN")
            Click(f, "TextBox5_DoubleClick", "TextBox5")
            Assert.Equal("BRUN", Box(f, 67))
        End Using
    End Sub

    ' On the team sheet of 16 (166), box 10 moves into box 21, its bout's winner box, as box 9
    ' does.
    <Fact>
    Public Sub Double_click_on_box_10_of_the_16_team_sheet_fills_box_21()
        Using f As New FormTABINT16
            SetBox(f, 10, "BRUN")
            Click(f, "TextBox1_DoubleClick", "TextBox10")
            Assert.Equal("BRUN", Box(f, 21))
        End Using
    End Sub

    ' A bout between two competitors opens the call screen and the scoreboard; what the
    ' scoreboard decides comes back into the winner and score boxes.
    <Fact>
    Public Sub A_bout_played_on_the_scoreboard_comes_back_into_the_sheet()
        NewCategory("84", "1")
        Using f As New Form8DR
            SetBox(f, 3, "CARON") : SetBox(f, 4, "DUVAL")
            Dim Avant = Shown.Count
            AnswerDialogs(Sub() Click(f, "Label2_Click", "Label2"))
            Assert.True(Shown.Count >= Avant + 2)
            Assert.Equal(NomDuVainqueur, Box(f, 10))
            Assert.Equal(PointsDuVainqueur & " / " & PointsDuPerdant, Box(f, 23))
        End Using
    End Sub

    ' In the double repechage, a quarter-final sends its loser and those the winner beat
    ' before into the repechage boxes named by the bout.
    <Fact>
    Public Sub Quarter_final_fills_the_repechage_from_the_winners_victims()
        NewCategory("643", "1")
        Using f As New Form64DRF
            Dim Rep = f.GetType().GetField("frmRep", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
            ' Box 1 beat 2 (round of 64), 65 beat 66 (32), 97 beat 98 (16); the quarter-final has
            ' a bye in box 114.
            SetBox(f, 1, "ARNAUD") : SetBox(f, 2, "BLANC") : SetBox(f, 65, "ARNAUD")
            SetBox(f, 66, "COLIN") : SetBox(f, 97, "ARNAUD") : SetBox(f, 98, "DENIS")
            SetBox(f, 113, "ARNAUD") : SetBox(f, 114, Vide)
            AnswerDialogs(Sub() Click(f, "Label57_Click", "Label57"))
            Assert.Equal("ARNAUD", Box(f, 121))
            Assert.Equal({"BLANC", "COLIN", "DENIS", Vide}, {Box(Rep, 1), Box(Rep, 2), Box(Rep, 10), Box(Rep, 18)})
        End Using
    End Sub

    ' Simple repechage: a semi-final sends the winner's four victims and its loser.
    <Fact>
    Public Sub Semi_final_of_the_simple_repechage_fills_five_boxes()
        NewCategory("644", "1")
        Using f As New Form64SRF
            Dim Rep = f.GetType().GetField("frmRep", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
            SetBox(f, 1, "A") : SetBox(f, 2, "B") : SetBox(f, 65, "A") : SetBox(f, 66, "C")
            SetBox(f, 97, "A") : SetBox(f, 98, "D") : SetBox(f, 113, "A") : SetBox(f, 114, "E")
            SetBox(f, 121, "A") : SetBox(f, 122, Vide)
            AnswerDialogs(Sub() Click(f, "Label61_Click", "Label61"))
            Assert.Equal({"B", "C", "D", "E", Vide}, {Box(Rep, 1), Box(Rep, 2), Box(Rep, 6), Box(Rep, 10), Box(Rep, 14)})
        End Using
    End Sub

    ' The pool is ranked on victories, and the ranking boxes name the places.
    <Fact>
    Public Sub Pool_ranking_orders_by_victories()
        NewCategory("30", "3")
        Using f As New Form3
            EffaceCTRLTEXTES(f)
            SetBox(f, 1, "ALLARD") : SetBox(f, 2, "BERNARD") : SetBox(f, 3, "CHEVAL")
            ' Bouts 1-2, 3-1, 2-3: BERNARD wins two, CHEVAL one, ALLARD none.
            For Each c In {7, 8, 18}
                SetBox(f, c, "0")
            Next
            For Each c In {12, 13, 17}
                SetBox(f, c, "1")
            Next
            For Each c In {37, 38, 42, 43, 47, 48}
                SetBox(f, c, "5")
            Next
            Click(f, "LabCalc_Click", "LabCalc")
            Assert.Equal({"BERNARD", "CHEVAL", "ALLARD"}, {Box(f, 85), Box(f, 86), Box(f, 87)})
        End Using
    End Sub

    ' Under judo rules: pool bouts played on the scoreboard (two waza-ari) leave their
    ' short points in the cells, so CLASS shows the points column and ranks on it.
    <Fact>
    Public Sub Judo_pool_points_show_after_CLASS()
        NewCategory("30", "1")
        boolJudoNouvRegle = True : Scoreboard_Judo_Clavier = True
        Using f As New Form3
            EffaceCTRLTEXTES(f)
            SetBox(f, 1, "ALLARD") : SetBox(f, 2, "BERNARD") : SetBox(f, 3, "CHEVAL")
            Dim t = SheetFaultTests.Tableau(FormMatchJUDO1024.Rouge)
            t.Start()
            ' Bout 1: ALLARD beats BERNARD; bout 3, after a first CLASS: BERNARD beats CHEVAL.
            Click(f, "Lab1_Click", "Lab1")
            Click(f, "Label134_Click", "Label134")
            Assert.Equal({"10", "0"}, {Box(f, 37), Box(f, 42)})
            Click(f, "Lab3_Click", "Lab3")
            t.Stop()
            Click(f, "Label134_Click", "Label134")
            Assert.Equal({"10", "10", "0"}, {Box(f, 73), Box(f, 74), Box(f, 75)})
            Assert.Equal({"ALLARD", "BERNARD", "CHEVAL"}, {Box(f, 85), Box(f, 86), Box(f, 87)})
        End Using
    End Sub

    ' The rules of the ranking: victories, then full ippons, then points; two level on
    ' victories are split by their own bout; places shared by several are not ranked.
    <Fact>
    Public Sub Ranking_rules_tie_break_on_the_bout_between_them()
        NewCategory("40", "3")
        gTab(801) = "ROUX" : gTab(802) = "SOREL" : gTab(803) = "0" : gTab(804) = "1"
        Dim Tb(,) As String = {{"ROUX", "2", "0", "30"}, {"SOREL", "2", "0", "20"}, {"TANG", "3", "0", "10"}, {"UBAC", "0", "0", "0"}}
        TrieTabDécisionPouleParNbDeVictoires(Tb)
        Assert.Equal("TANG", Tb(0, 0))
        Assert.Equal("ROUX", Tb(1, 0))
        Met1VictDePlusAuVainqDeMemeNiveau(Tb)
        Assert.Equal({"TANG", "SOREL", "ROUX", "UBAC"}, Enumerable.Range(0, 4).Select(Function(i) Tb(i, 0)).ToArray())
        Assert.Equal("2", chPlaceDuNom(Tb, "SOREL"))
        Assert.Equal("1003", Met0auxDoublés("1223"))
    End Sub

    ' Table of pools: each pool of the code has its own draw slots, and a pool sheet
    ' keeps its pool in its own slot, which the table of pools reads back.
    <Fact>
    Public Sub Pools_of_a_table_read_their_draw_and_keep_their_ranking()
        NewCategory("", "3")
        strCodeDuTableauDePoulesEnCours = "45"
        For i = 0 To 8
            gTab(74 + i) = "N" & i
        Next
        Assert.Equal({"", "N4", "N5", "N6", "N7", "N8"}, arrayTabTirageDePouleN(2).Take(6).ToArray())
        int_num_de_Poule_en_cours = 2
        Assert.Equal(78, intINDtirage())
        Using f As New Form5spécial
            SetBox(f, 85, "N6") : SetBox(f, 86, "N4")
            Dim Ch As String = f.ChSavePoule4PourTableauDePoules()
            Assert.Equal("N4", TabFormaté(Split(Ch, "@"))(8))
        End Using
    End Sub

    ' A single pool of 4 keeps its boxes where the prints and the podium read them (gTab(265 + box)).
    <Fact>
    Public Sub A_single_pool_of_4_saves_its_boxes_for_the_prints()
        NewCategory("40", "3")
        Using f As New Form4spécial
            SetBox(f, 1, "ROUX") : SetBox(f, 7, "1") : SetBox(f, 85, "SOREL")
            f.GetType().GetMethod("SauvePanel", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
        End Using
        Assert.Equal({"ROUX", "1", "SOREL"}, {gTab(266), gTab(272), gTab(350)})
    End Sub

    ' The final ranking of a pool table sheet goes to slots 1500 on when it closes.
    <Fact>
    Public Sub Final_ranking_written_to_slots_1500()
        Dim Fich = NewCategory("50", "3")
        Using f As New Form5spécial
            For k = 1 To 5
                SetBox(f, 84 + k, "P" & k)
            Next
            f.GetType().GetMethod("Form5spécial_FormClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, Nothing})
        End Using
        Assert.Equal({"P1", "P2", "P3", "P4", "P5"}, File.ReadAllLines(Fich).Skip(1500).Take(5).ToArray())
    End Sub

    ' An absent competitor loses his pool bouts without a bout; a bout with an empty box is not
    ' played; the loser of a pair is the one that is not its winner.
    <Fact>
    Public Sub Absent_and_empty_boxes_in_pools()
        NewCategory("30", "3")
        Using f As New Form3
            EffaceCTRLTEXTES(f)
            SetBox(f, 1, "XXXXX") : SetBox(f, 2, "BOYER") : SetBox(f, 3, "")
            Dim Tb(,) As Integer = {{1, 2, 7, 12, 37, 42}, {3, 1, 17, 8, 47, 38}}
            ScanPourX(Tb, f)
            Assert.Equal({"0", "1", "xxxxx"}, {Box(f, 7), Box(f, 12), Box(f, 37)})
            Assert.Equal("", Box(f, 17))
            LanceMatchPoule(2, f, Tb)
            Assert.Equal("", NomDuVainqueur)
        End Using
        Assert.Equal("B", renvoieIntru("A", "A", "B"))
        Assert.Equal("C", renvoieIntru("D", "C", "D"))
    End Sub

    ' Plays the bouts given as (winner, loser) through the pool's own bout table (name boxes,
    ' victory boxes, points boxes); a bout not given stays unplayed.
    Private Shared Sub JoueBouts(f As Form, Table As String, Noms() As String, Points As String, ParamArray Bouts As Integer()())
        Dim Tb = CType(f.GetType().GetField(Table, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Integer(,))
        EffaceCTRLTEXTES(f)
        For k = 1 To Noms.Length
            SetBox(f, k, Noms(k - 1))
        Next
        For i = 0 To UBound(Tb, 1)
            For Each b In Bouts
                For c = 0 To 1
                    If Tb(i, c) = b(0) And Tb(i, 1 - c) = b(1) Then
                        SetBox(f, Tb(i, 2 + c), "1") : SetBox(f, Tb(i, 3 - c), "0")
                        SetBox(f, Tb(i, 4 + c), If(b.Length > 2, "10FI", Points)) : SetBox(f, Tb(i, 5 - c), "0")
                    End If
                Next
            Next
        Next
    End Sub

    ' Two level at the top share no place; the one placed last keeps his name in the ranking
    ' box of his place, though a competitor of that number is unranked.
    <Fact>
    Public Sub Unranked_competitors_leave_the_placed_names_in_the_ranking()
        NewCategory("30", "3")
        Using f As New Form3
            JoueBouts(f, "Poule3AvanceText", {"DUPONT", "ESTEVE", "FABRE"}, "10", {2, 1}, {3, 1})
            Click(f, "LabCalc_Click", "LabCalc")
            Assert.Equal({"nc", "nc", "DUPONT"}, {Box(f, 85), Box(f, 86), Box(f, 87)})
        End Using
        Using f As New Form3spécial
            JoueBouts(f, "Poule3AvanceText", {"DUPONT", "ESTEVE", "FABRE"}, "10", {2, 1}, {3, 1})
            Click(f, "LabCalc_Click", "LabCalc")
            Assert.Equal({"nc", "nc", "DUPONT"}, {Box(f, 85), Box(f, 86), Box(f, 87)})
        End Using
        NewCategory("40", "3")
        Using f As New Form4spécial
            JoueBouts(f, "Poule4AvanceText", {"DUPONT", "ESTEVE", "FABRE", "GIRARD"}, "10", {2, 1}, {3, 1}, {4, 1}, {2, 3}, {4, 3})
            Click(f, "LabCalc_Click", "LabCalc")
            Assert.Equal({"nc", "nc", "FABRE", "DUPONT"}, {Box(f, 85), Box(f, 86), Box(f, 87), Box(f, 88)})
        End Using
        NewCategory("50", "3")
        Using f As New Form5spécial
            JoueBouts(f, "Poule5AvanceText", {"DUPONT", "ESTEVE", "FABRE", "GIRARD", "HENRI"}, "10", {2, 1}, {3, 1}, {4, 1}, {5, 1}, {2, 3}, {2, 4}, {5, 3}, {5, 4}, {3, 4})
            Click(f, "LabCalc_Click", "LabCalc")
            Assert.Equal({"nc", "nc", "FABRE", "GIRARD", "DUPONT"}, {Box(f, 85), Box(f, 86), Box(f, 87), Box(f, 88), Box(f, 89)})
        End Using
    End Sub

    ' Level on victories, the one with more full ippons goes first: each full ippon of a
    ' competitor counts for him.
    <Fact>
    Public Sub Full_ippons_of_each_competitor_break_the_tie()
        NewCategory("40", "3")
        Using f As New Form4spécial
            ' ESTEVE wins two bouts by full ippon, GIRARD one; their own bout is not played.
            JoueBouts(f, "Poule4AvanceText", {"DUPONT", "ESTEVE", "FABRE", "GIRARD"}, "10", {2, 1, 0}, {2, 3, 0}, {4, 3, 0}, {4, 1}, {3, 1})
            Click(f, "LabCalc_Click", "LabCalc")
            Assert.Equal({"ESTEVE", "GIRARD", "FABRE", "DUPONT"}, {Box(f, 85), Box(f, 86), Box(f, 87), Box(f, 88)})
        End Using
    End Sub

    ' 2x3, ranking of the third pool: a podium box holding a name with "FI" counts as no
    ' full ippon of the competitor beside it, so the two level stay level.
    <Fact>
    Public Sub Full_ippons_of_the_2x3_pool_count_only_the_result_boxes()
        NewCategory("62", "3")
        Using f As New Form2x3
            EffaceCTRLTEXTES(f)
            SetBox(f, 1, "IBERT") : SetBox(f, 2, "JOLY") : SetBox(f, 3, "KLEIN")
            ' JOLY and KLEIN beat IBERT; their own bout is not played.
            SetBox(f, 12, "1") : SetBox(f, 7, "0") : SetBox(f, 42, "10") : SetBox(f, 37, "0")
            SetBox(f, 17, "1") : SetBox(f, 8, "0") : SetBox(f, 47, "10") : SetBox(f, 38, "0")
            SetBox(f, 44, "FIORI")
            Click(f, "LabCalc_Click", "LabCalc")
            Click(f, "LabCalc_Click", "LabCalc")
            Assert.Equal({"3", "1", "1"}, {Box(f, 79), Box(f, 80), Box(f, 81)})
        End Using
    End Sub

    ' Printing the pools one by one passes a pool of no known size and leaves print mode.
    <Fact>
    Public Sub Printing_pools_one_by_one_ends_print_mode_on_an_unknown_pool()
        NewCategory("", "3")
        For Each f As Form In {New Form2Poules, New Form2PoulesBIS}
            Using f
                f.GetType().GetMethod("ImpMultiPoules", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty, "0", "1"})
                Assert.False(boolImpMultiPoules)
            End Using
        Next
    End Sub

    ' F9: the magnifier copies the screen around the pointer; in a corner of the screen
    ' the area stays inside it, so the picture shows the screen rather than staying blank.
    <Fact>
    Public Sub Magnifier_in_a_corner_shows_the_screen()
        Cursor.Position = New Drawing.Point(0, 0)
        Using f As New FormLoupe
            f.GetType().GetMethod("TimerLoupe_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            Dim Img = CType(f.Controls.Find("PictLoupe", True)(0), PictureBox).Image
            Assert.Equal(255, CType(Img, Drawing.Bitmap).GetPixel(0, 0).A)
        End Using
    End Sub

    ' The results rows of the direct-elimination sheets of 8 and 32: bout n keeps names, winner
    ' and score in row n - 1, from slot 801 + 4 * (n - 1) of the file, whether its names come from
    ' the sheet's Load or from a result. Bout 2 (boxes 3 and 4) is won by N3; the rows of bout 1
    ' and bout 4 keep their own pairs.
    <Fact>
    Public Sub Sheets_of_8_and_32_keep_each_bout_in_its_own_results_row()
        For Each Nb In {8, 32}
            Dim Fich = NewCategory(CStr(Nb), "1")
            For i = 1 To Nb
                gTab(73 + i) = "N" & i & "-FRA"
            Next
            nConcurrents = Nb
            File.WriteAllLines(Fich, gTab)
            RemoteActif = False
            Dim f As Form = If(Nb = 8, CType(New FormTABINT8, Form), New FormTABINT32)
            f.Show()
            NomduRouge = "N3" : NomDuBlanc = "N4" : NomDuVainqueur = "N3"
            PointsDuVainqueur = "10" : PointsDuPerdant = "0"
            f.GetType().GetMethod("RangeDonDansTABINT" & Nb & "Rresults", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {2})
            f.Close()
            Dim L = File.ReadAllLines(Fich)
            Assert.Equal({"N1", "N2"}, L.Skip(801).Take(2).ToArray())
            Assert.Equal({"N3", "N4", "N3", "10 / 0"}, L.Skip(805).Take(4).ToArray())
            Assert.Equal({"N7", "N8", ""}, L.Skip(813).Take(3).ToArray())
        Next
    End Sub

End Class
