Imports System.Reflection

' Faults of the sheets seen in use, each job from the main window as the user runs it.
Public Class SheetFaultTests

    Private Shared Sub Invoke(f As Object, Name As String, Optional Ctrl As String = Nothing)
        Dim Sender As Object = If(Ctrl Is Nothing, f, CType(f, Form).Controls.Find(Ctrl, True)(0))
        f.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, {Sender, EventArgs.Empty})
    End Sub

    Private Shared Function Box(f As Form, n As Integer) As String
        Return f.Controls.Find("TextBox" & n, True)(0).Text
    End Function

    ' The main window with a new judo category of n competitors, its table type chosen (a
    ' table of pools, with its firsts and seconds, when Code is "P" and its signature) and drawn.
    Private Shared Function Catégorie(n As Integer, Code As String) As Form1
        SetLang(1)
        Dim f As New Form1
        f.Show()
        Dim d = Path.Combine(Path.GetTempPath(), "dortatro_faults_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Array.Clear(gTab, 0, gTab.Length)
        gTab(0) = "Open" : gTab(2) = "M-66" : gTab(5) = "1"
        f.CréeCatégorie(Path.Combine(d, "cat.chp"))
        For i = 1 To n
            f.AjouteConcurrent("NOM" & i)
        Next
        If Code.StartsWith("P") Then f.ChoisitTableauDePoules(Mid(Code, 2), True) Else f.ChoisitType(Code)
        f.FaitLeTirage()
        Return f
    End Function

    ' The judo board scores for the given side and closes; the call screen is closed.
    Friend Shared Function Tableau(Côté As Integer) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each m In Application.OpenForms.Cast(Of Form).ToList()
                                   If TypeOf m Is FormMatchJUDO1024 AndAlso m.Visible Then
                                       CType(m, FormMatchJUDO1024).Marque(Côté, "I", True)
                                       m.Close()
                                   ElseIf m.Modal Then
                                       m.Close()
                                   End If
                               Next
                           End Sub
        Return t
    End Function

    ' 1: a TABINT sheet leaves TabCtrls shorter; a 643 sheet and pools of 4 and 5 opened after it load.
    <Fact>
    Public Sub A_643_sheet_opens_after_a_TABINT_sheet()
        For Each Code In {"643", "40", "50"}
            Using f = Catégorie(8, "86")
                AnswerDialogs(Sub() Invoke(f, "ButtonTableau_Click", "ButtonTableau"))
            End Using
            Using f = Catégorie(If(Code = "643", 33, Val(Code) \ 10), Code)
                AnswerDialogs(Sub() Invoke(f, "ButtonTableau_Click", "ButtonTableau"))
            End Using
        Next
    End Sub

    ' 2: after a pool sheet, a single pool opened from the main window plays each bout from its
    ' own ticket: bout 2, won by an ippon of blue, is not a hikiwake on bout 1's red ippon.
    <Fact>
    Public Sub A_single_pool_after_a_pool_sheet_starts_each_bout_afresh()
        boolJudoNouvRegle = True : Scoreboard_Judo_Clavier = True
        TypTabDePoules = True
        Using f = Catégorie(5, "50"), p As New Form5spécial
            AnswerDialogs(Sub() Invoke(f, "ButtonTableau_Click", "ButtonTableau"))
            p.Form5spécial_Load(p, EventArgs.Empty)
            Dim t = Tableau(FormMatchJUDO1024.Rouge)
            t.Start()
            Invoke(p, "Lab_Click", "Lab1")
            t.Stop()
            t = Tableau(FormMatchJUDO1024.Bleu)
            t.Start()
            Invoke(p, "Lab_Click", "Lab2")
            t.Stop()
            Assert.Equal({"1", "0", "0", "1"}, {Box(p, 7), Box(p, 12), Box(p, 17), Box(p, 22)})
        End Using
    End Sub

    ' 4: on the full repechage sheet a double-click on a first-round name moves it into the next
    ' round, as it does from box 45 on.
    <Fact>
    Public Sub Double_click_on_a_first_round_name_of_Form64RI()
        Using f As New Form64RI
            For Each n In {1, 44}
                Dim t = f.Controls.Find("TextBox" & n, True)(0)
                t.Text = "NOM" & n
                t.GetType().GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
            Next
            Assert.Equal({"NOM1", "NOM44"}, {Box(f, 65), Box(f, 86)})
        End Using
    End Sub

    ' 5: in a pool of a table of pools, two level on wins are split by their own bout: the pool
    ' of 4 (1 beat 2, 3 beat 4; 1 and 2 two wins each, 3 and 4 one) ranks 1, 2, 3, 4, no "nc".
    <Fact>
    Public Sub Pool_of_a_table_splits_two_level_on_wins_by_their_bout()
        Dim Classement() As String = Nothing
        Using f = Catégorie(8, "P44"), b As New Form2PoulesBIS
            Invoke(b, "Form2Poules_Load")
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each p In Application.OpenForms.OfType(Of Form4spécial)().Where(Function(m) m.Visible).ToList()
                                       For Each c In {7, 17, 8, 13, 24, 14}
                                           p.Controls.Find("TextBox" & c, True)(0).Text = "1"
                                       Next
                                       For Each c In {12, 22, 18, 23, 9, 19}
                                           p.Controls.Find("TextBox" & c, True)(0).Text = "0"
                                       Next
                                       Invoke(p, "LabCalc_Click", "LabCalc")
                                       Classement = {85, 86, 87, 88, 1, 2, 3, 4}.Select(Function(c) Box(p, c)).ToArray()
                                       p.Close()
                                   Next
                               End Sub
            t.Start()
            Invoke(b, "ButPoule1_Click", "ButPoule1")
            t.Stop()
        End Using
        Assert.Equal(Classement.Skip(4), Classement.Take(4))
    End Sub
    ' 6: after bout 1 of the full repechage sheet, its loser stays in the repechage's first box
    ' (slot 462, shared with the sheet's hidden box 197) once that window has been shown again.
    <Fact>
    Public Sub A_bout_loser_stays_in_the_repechage_shown_again()
        boolJudoNouvRegle = True : Scoreboard_Judo_Clavier = True
        Using f = Catégorie(64, "641"), s As New Form64RI
            s.Show()
            Dim t = Tableau(FormMatchJUDO1024.Rouge)
            t.Start()
            Invoke(s, "Label1m_Click", "Label1m")
            t.Stop()
            Dim Perdant = gTab(462)
            AnswerDialogs(Sub() Invoke(s, "ButtonRepêchage_Click", "ButtonRepêchage"))
            Assert.NotEqual("", Perdant)
            Assert.Equal(Perdant, gTab(462))
        End Using
    End Sub

    ' 7: on the full repechage sheet, bout 125 (5th place) is kept under its own number, and
    ' bout 81's result stays as it was.
    <Fact>
    Public Sub Bout_125_of_Form64RI_is_kept_under_its_own_number()
        boolJudoNouvRegle = True : Scoreboard_Judo_Clavier = True
        Using f = Catégorie(64, "641"), s As New Form64RI
            s.Show()
            Dim Rep = CType(s.GetType().GetField("frmRep", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(s), Form)
            Rep.Controls.Find("TextBox66", True)(0).Text = "ROUGE"
            Rep.Controls.Find("TextBox71", True)(0).Text = "BLANC"
            Dim Avant = Tab64RIresults(80, 2)
            Dim t = Tableau(FormMatchJUDO1024.Rouge)
            t.Start()
            Invoke(s, "Label125m_Click", "Label125m")
            t.Stop()
            Assert.Equal({"ROUGE", "BLANC", "ROUGE"}, {Tab64RIresults(124, 0), Tab64RIresults(124, 1), Tab64RIresults(124, 2)})
            Assert.Equal(Avant, Tab64RIresults(80, 2))
        End Using
    End Sub

    ' 8: F9 opens the magnifier on the full repechage sheet (also after the magnifier picture
    ' has been used), the team sheet of 16 and the table of two pools, also once its default
    ' instance exists.
    <Fact>
    Public Sub F9_opens_the_magnifier_of_the_sheets()
        Dim Loupes = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each m In Application.OpenForms.OfType(Of FormLoupe)().Where(Function(l) l.Visible).ToList()
                                   Loupes += 1
                                   m.Close()
                               Next
                           End Sub
        frmloupe = Nothing
        Dim Défaut = DortaTro.My.MyProject.Forms.FormLoupe
        t.Start()
        Try
            Using s As New Form64RI
                Dim F9 = s.GetType().GetMethod("Form64RI_KeyUp", BindingFlags.NonPublic Or BindingFlags.Instance)
                F9.Invoke(s, {s, New KeyEventArgs(Keys.F9)})
                Invoke(s, "Pict_loupe_Click", "Pict_loupe")
                F9.Invoke(s, {s, New KeyEventArgs(Keys.F9)})
            End Using
            For Each s As Form In {New FormTABINT16, New Form2Poules}
                Using s
                    s.GetType().GetMethod(s.Name & "_KeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, {s, New KeyEventArgs(Keys.F9)})
                End Using
            Next
        Finally
            t.Stop()
            DortaTro.My.MyProject.Forms.FormLoupe = Nothing
        End Try
        Assert.Equal(5, Loupes)
    End Sub

    ' 9: a drawn placement bout leaves both its names and the shared place ("3-", "5-") when
    ' the sheet is opened again: on the 8 sheet and on the double repechage sheet.
    <Fact>
    Public Sub A_drawn_placement_bout_keeps_its_names_when_the_sheet_opens_again()
        Using f = Catégorie(8, "84")
            For Each r In {11, 12}
                gTab(298 + 2 * (r - 11)) = "ROUGE" & r : gTab(299 + 2 * (r - 11)) = "BLANC" & r
                gTab(801 + 4 * r) = "ROUGE" & r : gTab(802 + 4 * r) = "BLANC" & r : gTab(803 + 4 * r) = "Hikiwake"
            Next
            Using s As New Form8DR
                Invoke(s, "Form8DR_Load")
                Assert.Equal({"ROUGE11", "BLANC11", "3-", "ROUGE12", "BLANC12", "5-"}, {Box(s, 33), Box(s, 34), s.Labelc3d.Text, Box(s, 35), Box(s, 36), s.Labelc5d.Text})
            End Using
        End Using
        Using f = Catégorie(33, "643")
            gTab(801 + 4 * 79) = "A" : gTab(802 + 4 * 79) = "B" : gTab(803 + 4 * 79) = "A"
            gTab(460) = "ROUGE" : gTab(461) = "BLANC"
            gTab(801 + 4 * 80) = "ROUGE" : gTab(802 + 4 * 80) = "BLANC" : gTab(803 + 4 * 80) = "Hikiwake"
            Using s As New Form64DRF
                Invoke(s, "Form64DRF_Load")
                Assert.Equal({"A", "B", "ROUGE", "BLANC", "5-"}, {Box(s, 193), Box(s, 194), Box(s, 195), Box(s, 196), s.Labelc5d.Text})
            End Using
        End Using
    End Sub

    ' 10: the batch FFJDA import: a cancelled file choice leaves the sheet list empty, and a sheet
    ' with no sex column keys its categories by the weight alone.
    <Fact>
    Public Sub FFJDA_batch_import_without_a_file_or_a_sex_column()
        SetLang(1)
        NamF = "cancel"
        Using f As New FormImportExelFFJDALOT
            Invoke(f, "FormImportExelLOT_Load")
            Assert.Equal(0, f.ListBox1.Items.Count)
        End Using
        NamF = OutputTests.Classeur("Liste FFJDA", {"Nom", "Prénom", "Catégorie", "Club"}, {"CONTI", "Luca", "-60", "JC Nice"},
                                    {"DIAZ", "Ana", "-52", "JC Pau"}, {"AUBERT", "Jean", "-60", "JC Lyon"})
        Using f As New FormImportExelFFJDALOT
            Invoke(f, "FormImportExelLOT_Load")
            f.GetType().GetMethod("MetCatégoriesDansListBox1_bis", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
            Assert.Equal({"-52 Nb= 1", "-60 Nb= 2"}, f.CheckedListBox1.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
        End Using
    End Sub

    ' The FFJDA imports, single and batch: a header row (under a title) with one header three
    ' times lists its category; a sheet whose first row has no name lists none; first names in
    ' the first column are put after the names.
    <Fact>
    Public Sub FFJDA_imports_of_a_header_three_times_a_first_row_without_name_or_first_names_first()
        SetLang(1)
        Dim Liste = Function(l As ListBox) l.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
        Dim Méthode = BindingFlags.NonPublic Or BindingFlags.Instance
        For Each Cas In {(OutputTests.Classeur("Liste FFJDA", {"Liste"}, {}, {"Nom", "Catégorie", "Club", "Club", "Club"}, {"CONTI", "-60", "JC Nice"}), {"-60 Nb= 1"}),
                         (OutputTests.Classeur("Liste FFJDA", {"Nom", "Catégorie"}, {"", "-60"}, {"DIAZ", "-52"}), New String() {})}
            Using f As New FormImportExcelFFJDA
                GetType(FormImportExcelFFJDA).GetField("Path_dossier_source", Méthode).SetValue(f, Cas.Item1)
                f.ListBox1.Items.Add("Liste FFJDA")
                f.ListBox1.SelectedIndex = 0
                GetType(FormImportExcelFFJDA).GetMethod("MetCatégoriesDansListBox1_bis", Méthode).Invoke(f, Nothing)
                Assert.Equal(Cas.Item2, Liste(f.ListBox2))
            End Using
            NamF = Cas.Item1
            Using f As New FormImportExelFFJDALOT
                Invoke(f, "FormImportExelLOT_Load")
                GetType(FormImportExelFFJDALOT).GetMethod("MetCatégoriesDansListBox1_bis", Méthode).Invoke(f, Nothing)
                Assert.Equal(Cas.Item2, Liste(f.CheckedListBox1))
            End Using
        Next
        Using f As New FormImportExcelFFJDA
            GetType(FormImportExcelFFJDA).GetField("Path_dossier_source", Méthode).SetValue(f, OutputTests.Classeur("Liste FFJDA", {"Prénom", "Nom", "Catégorie"}, {"Luca", "CONTI", "-60"}))
            f.ListBox1.Items.Add("Liste FFJDA")
            f.ListBox1.SelectedIndex = 0
            GetType(FormImportExcelFFJDA).GetMethod("MetCatégoriesDansListBox1_bis", Méthode).Invoke(f, Nothing)
            f.ListBox2.SelectedIndex = 0
            Invoke(f, "ListBox2_DoubleClick")
        End Using
        Assert.Equal("CONTI Luca", ListeChoisie(0))
    End Sub
End Class
