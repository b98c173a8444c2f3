Imports System.Reflection
Imports Microsoft.Win32

' gTab and the registry are shared by the whole program, so the tests run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The jobs of DortaTro's main window, driven through Form1 and the modules it calls.
Public Class Form1Tests

    ''' <summary>
    ''' Each call gives a new empty temp folder, so one test's files never meet another's.
    ''' </summary>
    Private Shared Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "dortatro_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' The forms' event handlers are not public, so this calls one by name through reflection, with
    ''' the form as sender and empty arguments, as its event would.
    ''' </summary>
    Private Shared Sub Invoke(f As Object, name As String)
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Form1_Load takes the language from the registry, so the window opens in whatever language
    ''' the last test set there.
    ''' </summary>
    Private Shared Function NewForm1() As Form1
        Dim f As New Form1
        Invoke(f, "Form1_Load")
        Return f
    End Function

    ' A category made as FormRequête leaves gTab, written where the user says.
    Private Shared Function NewCategory(f As Form1, ParamArray Noms() As String) As String
        Dim Fich = Path.Combine(NewDir(), "cat.chp")
        ' Clearing gTab stands for the empty table FormRequête hands over, and slots 0, 2 and 5
        ' then get header values that the new file keeps.
        Array.Clear(gTab, 0, gTab.Length)
        gTab(0) = "Open" : gTab(2) = "M-66" : gTab(5) = "3"
        f.CréeCatégorie(Fich)
        For Each n In Noms
            f.AjouteConcurrent(n)
        Next
        Return Fich
    End Function

    <Fact>
    Public Sub Start_opens_in_the_language_chosen_in_ChoixLangue()
        Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "2")
        Using f = NewForm1()
            Assert.Equal("File", f.MenuFichier.Text)
        End Using
        ' Setting "1" last leaves French for the tests that follow.
        Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "1")
        Using f = NewForm1()
            Assert.Equal("Fichier", f.MenuFichier.Text)
        End Using
    End Sub

    <Fact>
    Public Sub New_category_is_a_1903_line_file_with_its_header()
        Using f = NewForm1()
            Dim Fich = NewCategory(f)
            Dim L = File.ReadAllLines(Fich)
            Assert.Equal(1903, L.Length)
            ' Slot 1 holds the path the file was written to, which CréeCatégorie sets and
            ' NewCategory does not.
            Assert.Equal({"Open", Fich, "M-66"}, L.Take(3).ToArray())
            ' Slots 4 and 8 were empty in gTab before CréeCatégorie but come back filled, with 14
            ' characters and "1", so CréeCatégorie writes them.
            Assert.Equal(14, L(4).Length)
            Assert.Equal("3", L(5))
            Assert.Equal("1", L(8))
            ' No bout is played yet: the scoreboards take a filled ticket for a bout played.
            Assert.All(L.Skip(MATCHESdeb).Take(300), Sub(t) Assert.Equal("", t))
        End Using
    End Sub

    <Fact>
    Public Sub Category_saved_and_opened_again_keeps_its_competitors()
        Dim Fich As String
        Using f = NewForm1()
            Fich = NewCategory(f, "Abel-FRA-IDF-C1", "Zed-BEL-L2-C2")
            f.AjouteConcurrent("Cid-ESP-L3-C3") : f.AjouteConcurrent("Dan-GER-L4-C4") : f.AjouteConcurrent("Eva-ITA-L5-C5")
            Assert.True(f.ChoisitType("84"))
            ' SavegTabDnsFich writes gTab back to the category file, which the second window then
            ' opens.
            SavegTabDnsFich()
        End Using
        Using f = NewForm1()
            f.OuvreCatégorie(Fich)
            ' The competitors come back in the order they were added, not sorted.
            Assert.Equal({"Abel-FRA-IDF-C1", "Zed-BEL-L2-C2", "Cid-ESP-L3-C3", "Dan-GER-L4-C4", "Eva-ITA-L5-C5"}, f.ListBoxNoms.Items.Cast(Of String).ToArray())
            Assert.Equal("M-66", NomCat)
            ' The prints and the RGC report choose by the flag of the table code.
            Assert.True(TypTabR84)
            Assert.False(TypTabR20)
        End Using
    End Sub

    <Fact>
    Public Sub MetFichDansgTab_pads_a_short_file_up_to_slot_1902()
        Dim Fich = Path.Combine(NewDir(), "short.chp")
        File.WriteAllLines(Fich, Enumerable.Range(0, 20).Select(Function(i) "l" & i))
        ' The 20 lines fill slots 0 to 19 and gTab is sized up to gTabfin, while slots from 20 on
        ' stay Nothing, not "".
        MetFichDansgTab(Fich)
        Assert.Equal(gTabfin, UBound(gTab))
        Assert.Equal("l19", gTab(19))
        Assert.Null(gTab(20))
    End Sub

    <Fact>
    Public Sub A_file_that_is_not_a_category_is_opened_only_if_the_user_says_so()
        Dim Fich = Path.Combine(NewDir(), "other.txt")
        File.WriteAllLines(Fich, {"a", "b"})
        Using f = NewForm1()
            Dialogs.Shown.Clear()
            ' With its dialogs answered, the file is not opened: gPthFichCat stays "" and the
            ' shown messages include TabLangCur(231).
            Dialogs.AnswerDialogs(Sub() f.OuvreCatégorie(Fich))
            Assert.Equal("", gPthFichCat)
            Assert.Contains(Dialogs.Shown, Function(s) s.Contains(TabLangCur(231)))
        End Using
    End Sub

    <Fact>
    Public Sub Competitors_are_added_edited_deleted_sorted_and_the_change_undone()
        Using f = NewForm1()
            NewCategory(f, "Zed-FRA-IDF-C1", "Abel-BEL-L2-C2", "Marc-FRA-L3-C3")
            f.ModifieConcurrent(11, "Abel-BEL-L2-C9")
            ' Slot 11 first becomes Abel's edited entry, and deleting slot 10 (Zed) then moves
            ' Abel to 10 and Marc to 11 and leaves 12 empty.
            f.SupprimeConcurrents(New List(Of Integer) From {10})
            Assert.Equal({"Abel-BEL-L2-C9", "Marc-FRA-L3-C3", ""}, gTab.Skip(10).Take(3).ToArray())
            f.TrieConcurrents()
            ' Undo right after the sort still finds Abel, not Zed, in slot 10, so it does not
            ' bring back the delete made before.
            Invoke(f, "MenuAnnuler_Click")
            Assert.Equal("Abel-BEL-L2-C9", gTab(10))
            f.AjouteConcurrent("Bob-ESP-L4-C4")
            f.TrieConcurrents()
            Assert.Equal({"Abel-BEL-L2-C9", "Bob-ESP-L4-C4", "Marc-FRA-L3-C3"}, gTab.Skip(10).Take(3).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub The_65th_competitor_takes_the_category_to_the_128_table_and_the_129th_is_refused()
        Using f = NewForm1()
            ' The first 64 names fill slots 10 to 73, the 65th lands in slot 74, and the table
            ' code in slot 3 becomes "128".
            NewCategory(f, Enumerable.Range(1, 65).Select(Function(i) "N" & i & "-FRA").ToArray())
            Assert.Equal("128", gTab(3))
            Assert.Equal("N65-FRA", gTab(74))
            For i = 66 To 128
                f.AjouteConcurrent("N" & i & "-FRA")
            Next
            Dialogs.Shown.Clear()
            Dim Ajouté As Boolean = True
            ' Ajouté starts True, so the False asserted below comes from the call, and
            ' TabLangCur(226) is the message it shows.
            Dialogs.AnswerDialogs(Sub() Ajouté = f.AjouteConcurrent("N129-FRA"))
            Assert.False(Ajouté)
            Assert.Contains(Dialogs.Shown, Function(s) s.Contains(TabLangCur(226)))
        End Using
    End Sub

    <Fact>
    Public Sub The_draw_places_every_competitor_once_and_never_two_byes_in_a_bout()
        ' N3, N6 and N9 are FRA and the other eight BEL, so sixteen slots take eleven names and
        ' five byes.
        Dim Noms = Enumerable.Range(1, 11).Select(Function(i) "N" & i & "-" & If(i Mod 3 = 0, "FRA", "BEL")).ToArray()
        For Each Kind In {"RadioRépartition", "RadioAléatoire"}
            Using f = NewForm1()
                NewCategory(f, Noms)
                Assert.True(f.ChoisitType("164"))
                If Kind = "RadioAléatoire" Then f.RadioAléatoire.Checked = True Else f.RadioRépartition.Checked = True
                Assert.True(f.FaitLeTirage())
                Dim Tirage = gTab.Skip(TIRAGEdeb).Take(16).ToArray()
                ' Dropping the empty slots and sorting both sides checks that each name appears
                ' exactly once.
                Assert.Equal(Noms.OrderBy(Function(n) n), Tirage.Where(Function(n) n <> "").OrderBy(Function(n) n))
                For k = 0 To 7
                    ' Slots 2k and 2k+1 form one bout, and with five byes over eight bouts none
                    ' may be empty on both sides.
                    Assert.False(Tirage(2 * k) = "" And Tirage(2 * k + 1) = "")
                Next
            End Using
        Next
    End Sub

    <Fact>
    Public Sub The_spread_draw_parts_seeds_and_competitors_of_one_provenance()
        Using f = NewForm1()
            ' The "*" marks the two seeds, and the four FRA and two BEL check how one provenance
            ' is parted.
            NewCategory(f, "S1*-JPN", "S2*-KOR", "A-FRA", "B-FRA", "C-FRA", "D-FRA", "E-BEL", "F-BEL")
            TirageRépartition(gTab)
            ' Place gives a name's position, 0 to 7, among the eight draw slots from TIRAGEdeb,
            ' found by how the name starts.
            Dim Place = Function(n As String) Array.FindIndex(gTab, TIRAGEdeb, 8, Function(x) x.StartsWith(n)) - TIRAGEdeb
            ' \ 4 gives the half, which parts the seeds, and \ 2 the quarter: positions 0, 3, 5
            ' and 6 give 0, 1, 2 and 3, so the four FRA take one quarter each.
            Assert.NotEqual(Place("S1") \ 4, Place("S2") \ 4)
            Assert.Equal({0, 1, 2, 3}, {"A", "B", "C", "D"}.Select(Function(n) Place(n & "-") \ 2).OrderBy(Function(q) q).ToArray())
            ' TabDesTS holds the seeds without their star.
            Assert.Equal({"S1-JPN", "S2-KOR"}, TabDesTS)
        End Using
    End Sub

    <Fact>
    Public Sub A_table_code_that_does_not_fit_and_an_unknown_pool_signature_are_refused()
        Using f = NewForm1()
            NewCategory(f, "A-1", "B-2", "C-3", "D-4", "E-5", "F-6", "G-7")
            ' Seven names do not fit "161", so ChoisitType refuses while its dialogs are answered,
            ' and "84" is then accepted and sets TypTabR84.
            Dialogs.AnswerDialogs(Sub() Assert.False(f.ChoisitType("161")))
            Assert.True(f.ChoisitType("84"))
            Assert.True(TypTabR84)
            ' Of the pool signatures, "52" and "44" are refused and "43" is accepted, as seven
            ' names split into pools of four and three.
            Dialogs.AnswerDialogs(Sub() Assert.False(f.ChoisitTableauDePoules("52", False)))
            Dialogs.AnswerDialogs(Sub() Assert.False(f.ChoisitTableauDePoules("44", False)))
            Assert.True(f.ChoisitTableauDePoules("43", True))
            Assert.Equal("2", gTab(MATCHESfin))
        End Using
    End Sub

    <Fact>
    Public Sub The_sheet_opened_is_the_form_of_the_table_code()
        Using f = NewForm1()
            NewCategory(f, "A-1", "B-2", "C-3", "D-4", "E-5", "F-6", "G-7")
            f.ChoisitType("84")
            Assert.Equal("Form8DR", f.NomDeLaFeuille())
            f.ChoisitTableauDePoules("43", True)
            Assert.Equal("Form2PoulesBIS", f.NomDeLaFeuille())
            ' NomDeLaFeuille follows gTab as it is now: slot 9 and the code "643", set by hand,
            ' give Form64DRF.
            gTab(9) = "Header réservé" : gTab(3) = "643"
            Assert.Equal("Form64DRF", f.NomDeLaFeuille())
        End Using
    End Sub

    <Fact>
    Public Sub Options_dialogs_save_under_MonRegistre_and_the_start_reads_them_back()
        Using d As New FormOptionDuo
            ' The three-judge click writes "3" under DuoNBJuges in MonRegistre.
            Invoke(d, "RadNBJuges3_Click")
        End Using
        Assert.Equal("3", Registry.GetValue(MonRegistre, "DuoNBJuges", ""))
        ' Zeroing intDuoNBJuges first shows that the value 3 comes from Form1_Load reading the
        ' registry.
        intDuoNBJuges = 0
        Using f = NewForm1()
            Assert.Equal(3, intDuoNBJuges)
        End Using
    End Sub

    <Fact>
    Public Sub The_local_safe_copy_holds_the_category()
        Using f = NewForm1()
            NewCategory(f, "Abel-FRA")
            NomCat = "SafeTest_" & Guid.NewGuid().ToString("N")
            Dialogs.AnswerDialogs(Sub() SauveDansSafe())
            ' The copy at ApplicationDirEtFile is read back after SauveDansSafe and deleted
            ' afterwards, so no run leaves it behind.
            Assert.Equal(1903, File.ReadAllLines(ApplicationDirEtFile).Length)
            Assert.Equal("Abel-FRA", File.ReadAllLines(ApplicationDirEtFile)(10))
            File.Delete(ApplicationDirEtFile)
        End Using
    End Sub

    <Fact>
    Public Sub A_pool_draw_fills_each_pool_to_its_size_and_parts_one_provenance()
        Using f = NewForm1()
            NewCategory(f, "A-FRA", "B-FRA", "C-BEL", "D-BEL", "E-GER", "F-ITA", "G-ESP")
            Assert.True(f.ChoisitTableauDePoules("43", False))
            Assert.True(f.FaitLeTirage())
            ' Pool one is the four slots from TIRAGEdeb and pool two the next three, and TIRAGEdeb
            ' + 7, past both pools, stays empty.
            Dim Poule1 = gTab.Skip(TIRAGEdeb).Take(4).ToArray(), Poule2 = gTab.Skip(TIRAGEdeb + 4).Take(3).ToArray()
            Assert.Equal(7, Poule1.Concat(Poule2).Where(Function(n) n <> "").Distinct().Count())
            ' With one FRA in pool one, the other must be in pool two.
            Assert.Equal(1, Poule1.Count(Function(n) n.EndsWith("FRA")))
            Assert.Equal("", gTab(TIRAGEdeb + 7))
        End Using
        Using f = NewForm1()
            NewCategory(f, "A-FRA", "B-FRA", "C-BEL", "D-BEL")
            Assert.True(f.ChoisitType("40"))
            Assert.True(f.FaitLeTirage())
            ' The pool sheet reads its four names from slots 74 to 77.
            Assert.Equal({"A-FRA", "B-FRA", "C-BEL", "D-BEL"}, gTab.Skip(TIRAGEdeb).Take(4).OrderBy(Function(n) n).ToArray())
        End Using
    End Sub

    ' The FFJDA imports as Exporter… > Importation from Excel shows them; the timer plays the user:
    ' the choice (grade field checked), the file dialog, the batch's folder, the sheet, the
    ' categories. Returns the categories listed; message boxes are closed.
    Private Shared Function JoueImportFFJDA(f As Form1, Bouton As String, Fich As String, Catégorie As String, Dossier As String) As String()
        ' Listées stays Nothing until a category list is read, Occupé marks a handler call still
        ' waiting to run, and Choisie records that a sheet was picked.
        Dim Listées() As String = Nothing, Occupé = False, Choisie = False
        ' MenuImportFFJDA_Click blocks in its modal forms, but their message loop still raises the
        ' Timer's ticks, and these ticks drive each form below.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' ToList copies the list, since closing a form changes
                               ' Application.OpenForms.
                               For Each m As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not m.Modal Then Continue For
                                   ' Controls are read by name through their non-public
                                   ' properties, and ?. and TryCast give Nothing for a control the
                                   ' form lacks.
                                   Dim Ctl = Function(n As String) TryCast(m.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(m), Control)
                                   ' Whichever of ListBox2 and CheckedListBox1 the form has is its
                                   ' category list, and a CheckedListBox is also a ListBox.
                                   Dim Liste = TryCast(If(Ctl("ListBox2"), Ctl("CheckedListBox1")), ListBox)
                                   If TypeOf m Is FormChoixImport Then
                                       CType(Ctl("CheckBox1"), CheckBox).Checked = True
                                       CType(Ctl(Bouton), Button).PerformClick()
                                   ElseIf TypeOf m Is FormOptionsLot Then
                                       Ctl("TextBoxDossier").Text = Dossier
                                       CType(Ctl("ButtonOK"), Button).PerformClick()
                                   ElseIf Liste IsNot Nothing Then
                                       ' The form's handler runs once the tick is over, so that the timer can close its message boxes.
                                       If Occupé Then Continue For
                                       Occupé = True
                                       Dim Feuilles = CType(Ctl("ListBox1"), ListBox), Forme = m
                                       m.BeginInvoke(Sub()
                                                         Try
                                                             ' A sheet list seen again after the choice closes
                                                             ' the form instead of picking the sheet a second
                                                             ' time.
                                                             If Feuilles.Visible AndAlso Choisie Then
                                                                 Forme.Close() ' the sheet was not read
                                                             ElseIf Feuilles.Visible AndAlso Feuilles.Items.Count > 0 Then
                                                                 Choisie = True
                                                                 Feuilles.SelectedItem = "Liste FFJDA"
                                                                 Invoke(Forme, "ListBox1_DoubleClick")
                                                             ElseIf Liste.Visible Then
                                                                 Listées = Liste.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
                                                                 ' The trailing space makes "M-60" match "M-60 Nb= 2"
                                                                 ' and not a longer code such as "M-600 Nb= 1".
                                                                 Liste.SelectedIndex = Array.FindIndex(Listées, Function(c) c.StartsWith(Catégorie & " "))
                                                                 If TypeOf Liste Is CheckedListBox Then
                                                                     CType(Liste, CheckedListBox).SetItemChecked(Liste.SelectedIndex, True)
                                                                     Invoke(Forme, "ButtonOK_Click")
                                                                 Else
                                                                     Invoke(Forme, "ListBox2_DoubleClick")
                                                                 End If
                                                             End If
                                                         Finally
                                                             ' Occupé is freed even when a step throws, so later
                                                             ' ticks go on driving the forms.
                                                             Occupé = False
                                                         End Try
                                                     End Sub)
                                   ElseIf Not Dialogs.AnswerFileDialog(m, Fich) Then
                                       m.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            Invoke(f, "MenuImportFFJDA_Click")
        Finally
            ' Stopping and disposing the timer in Finally keeps it from driving the forms of later
            ' tests when the import throws.
            t.Stop()
            t.Dispose()
        End Try
        Return Listées
    End Function

    ''' <summary>
    ''' Two M at -60 and one F at -52 are what the import lists as "M-60 Nb= 2" and "F-52 Nb= 1".
    ''' </summary>
    Private Shared Function ClasseurFFJDA() As String
        ' The header row lies under a title and a blank row, as the forms search for it.
        Return OutputTests.Classeur("Liste FFJDA", {"Championnat départemental"}, {}, {"Nom", "Prénom", "Sexe", "Catégorie", "Grade", "Club", "Pays"},
                                    {"CONTI", "Luca", "M", "-60", "2ème dan", "JC Nice", "ITA"}, {"DIAZ", "Ana", "F", "-52", "VERTE", "JC Pau", "ESP"},
                                    {"AUBERT", "Jean", "M", "-60", "1er DAN", "JC Lyon", "FRA"})
    End Function

    ' Single FFJDA import: the sheet's categories with their counts, then the names of the one
    ' double-clicked into the open category, each after its grade.
    <Fact>
    Public Sub FFJDA_import_puts_the_names_of_the_chosen_category_into_the_open_one()
        Using f = NewForm1()
            NewCategory(f)
            Dim Listées = JoueImportFFJDA(f, "ButtonImportFFJDA", ClasseurFFJDA(), "M-60", "")
            Assert.Equal({"F-52 Nb= 1", "M-60 Nb= 2"}, Listées)
            ' "1er DAN" and "2ème dan" become "1D" and "2D", AUBERT comes before CONTI though the
            ' sheet lists CONTI first, and slot 12 stays empty because DIAZ is in F-52.
            Assert.Equal({"1D AUBERT Jean-FRA-JC Lyon", "2D CONTI Luca-ITA-JC Nice", ""}, gTab.Skip(10).Take(3).ToArray())
        End Using
    End Sub

    ' Batch FFJDA import: one category file per checked category, in the folder chosen, listed.
    <Fact>
    Public Sub FFJDA_batch_import_writes_a_file_for_the_checked_category()
        Using f = NewForm1()
            Dim Dossier = NewDir()
            ' TabNomsFichiers_LOT is cleared first, so Single sees only the file this import
            ' lists.
            TabNomsFichiers_LOT = Nothing
            Dim Listées = JoueImportFFJDA(f, "ButtonImportFFJDALOT", ClasseurFFJDA(), "M-60", Dossier)
            Assert.Equal({"F-52 Nb= 1", "M-60 Nb= 2"}, Listées)
            ' The program joins folder and name with "\" (Mono without MONO_IOMAP keeps it in the name).
            Assert.Equal(Dossier & "\M-60.chp", Assert.Single(TabNomsFichiers_LOT))
            Dim Chp = File.ReadAllLines(TabNomsFichiers_LOT(0))
            ' The file holds in slots 10 and 11 the same entries that the single import puts in
            ' gTab.
            Assert.Equal({"1D AUBERT Jean-FRA-JC Lyon", "2D CONTI Luca-ITA-JC Nice", ""}, Chp.Skip(10).Take(3).ToArray())
        End Using
    End Sub
End Class
