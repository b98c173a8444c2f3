Imports System.Reflection
Imports System.Text
Imports ClosedXML.Excel

' DortaTro's outputs and imports: the PDFs of many categories, the Excel imports of one category
' and of a batch of categories, and the rules they rest on.
Public Class OutputTests

    Private Shared ReadOnly Noms8() As String = {"DUPONT Jean-FRA-IDF-Club A", "MARTIN Paul-BEL-WAL-Club B", "SATO Ken-JPN-TOK-Club C",
        "MULLER Hans-GER-BAY-Club D", "ROSSI Luca-ITA-LAZ-Club E", "SILVA Joao-BRA-SP-Club F", "SMITH John-USA-NY-Club G", "PETIT Luc-FRA-PACA-Club H"}

    Private Shared Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "dortatro_out_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ' A category file made by hand: header, competitors in 10.., the draw in 74...
    Private Shared Function Chp(Dossier As String, Nom As String, Code As String, Noms() As String) As String
        Dim g(1902) As String
        For i = 0 To 1902 : g(i) = "" : Next
        Dim Fich = Path.Combine(Dossier, Nom & ".chp")
        g(0) = "Open de Paris" : g(1) = Fich : g(2) = Nom : g(3) = Code : g(4) = "20261214100000" : g(5) = "1" : g(8) = "1"
        For i = 0 To Noms.Length - 1
            g(10 + i) = Noms(i) : g(74 + i) = Noms(i)
        Next
        File.WriteAllLines(Fich, g, Encoding.UTF8)
        Return Fich
    End Function

    Private Shared Function PdfText(Fich As String) As String
        Return Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(Fich))
    End Function

    Private Shared Sub Invoke(f As Object, name As String)
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).Invoke(f, {f, EventArgs.Empty})
    End Sub

    Friend Shared Function Classeur(Feuille As String, ParamArray Lignes()() As Object) As String
        Dim Fich = Path.Combine(NewDir(), "inscrits.xlsx")
        Using wb As New XLWorkbook()
            Dim ws = wb.Worksheets.Add(Feuille)
            For r = 0 To Lignes.Length - 1
                For c = 0 To Lignes(r).Length - 1
                    ws.Cell(r + 1, c + 1).Value = XLCellValue.FromObject(Lignes(r)(c))
                Next
            Next
            wb.SaveAs(Fich)
        End Using
        Return Fich
    End Function

    ' Start sheets: PrintCat, as FormChpForPrint calls it for each checked file, writes
    ' one PDF named after the category file, with its names.
    <Fact>
    Public Sub Start_sheets_go_to_one_PDF_per_category_file()
        SetLang(eLang.En)
        Dim d = NewDir(), Pdf = NewDir()
        For Each f In {Chp(d, "M-66", "84", Noms8), Chp(d, "F-52", "30", Noms8.Take(3).ToArray())}
            Dim Tb = File.ReadAllLines(f)
            ModSorties.int_Rep_IMP_0_Or_PDF_1 = 1
            ModSorties.strPathForPDF = Pdf
            ModReports.PrintCat(Tb, Tb(3), Tb(2), Tb(0), Tb(4))
            Dim Txt = PdfText(ModSorties.PathSlash)
            Assert.EndsWith(Path.GetFileNameWithoutExtension(f) & ".pdf", ModSorties.PathSlash)
            For Each n In Tb.Skip(74).Take(3)
                Assert.Contains(n, Txt)
            Next
            Assert.Contains("Open de Paris", Txt)
        Next
    End Sub

    ' Finished sheets: SortiesCats, as FormSortiesPDF calls it, writes the PDF of the
    ' finished table with its bouts and winners.
    <Fact>
    Public Sub Finished_sheet_goes_to_a_PDF_with_its_bouts()
        SetLang(eLang.En)
        Dim Fich = Chp(NewDir(), "M-66", "84", Noms8)
        Dim Tb = File.ReadAllLines(Fich)
        ' First round bouts (fighter, fighter, winner, score) from slot 801.
        For k = 0 To 3
            Tb(801 + 4 * k) = Noms8(2 * k) : Tb(802 + 4 * k) = Noms8(2 * k + 1) : Tb(803 + 4 * k) = Noms8(2 * k) : Tb(804 + 4 * k) = "10-0"
        Next
        ModSorties.int_Rep_IMP_0_Or_PDF_1 = 1
        ModSorties.strPathForPDF = NewDir()
        ModSorties.SortiesCats(Tb, Tb(3), Tb(2), Tb(0), Tb(4), Fich)
        Dim Txt = PdfText(ModSorties.PathSlash)
        Assert.EndsWith("M-66.pdf", ModSorties.PathSlash)
        Assert.Contains(Noms8(7), Txt)
        Assert.Contains("10-0", Txt)
    End Sub

    ' The import through Excel (FormFichExcel) of the chosen sheet, its message boxes answered.
    Private Shared Sub ImporteExcel(Fich As String, Feuille As String)
        Using f As New FormFichExcel
            xlApp = CreateObject("Excel.Application")
            xlBook = xlApp.Workbooks.Open(Fich)
            f.ListBox1.Items.Add(Feuille)
            f.ListBox1.SelectedIndex = 0
            ImportRéussi = False
            Dialogs.AnswerDialogs(Sub() Invoke(f, "ButtOK_Click"))
        End Using
    End Sub

    ' The import through Excel reads the names of the chosen sheet; a first-name column before
    ' the names, or something in column 10 without a club column, changes nothing.
    <Fact>
    Public Sub Excel_import_reads_the_names_of_the_sheet()
        SetLang(eLang.Fr)
        ImporteExcel(Classeur("Inscrits", {"Nom", "Prénom", "Pays", "Club"}, {"DUPONT", "Jean", "FRA", "Club A"}, {"SATO", "Ken", "JPN", "Club C"}), "Inscrits")
        Assert.True(ImportRéussi)
        Assert.Equal({"DUPONT Jean-FRA-Club A", "SATO Ken-JPN-Club C", ""}, ListeChoisie.Take(3).ToArray())
        ImporteExcel(Classeur("Inscrits", {"Prénom", "Nom", "Pays"}, {"Jean", "DUPONT", "FRA", "", "", "", "", "", "", "Note"}), "Inscrits")
        Assert.True(ImportRéussi)
        Assert.Equal({"DUPONT Jean-FRA", ""}, ListeChoisie.Take(2).ToArray())
    End Sub

    ' A sheet without a name column: the import says so and stops.
    <Fact>
    Public Sub Excel_import_of_a_sheet_without_name_column_is_refused()
        SetLang(eLang.Fr)
        Dialogs.Shown.Clear()
        ImporteExcel(Classeur("Feuil1", {"Pays", "Club"}, {"FRA", "Club A"}), "Feuil1")
        Assert.False(ImportRéussi)
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains(TabLangCur(103)))
    End Sub

    ' The batch import through Excel (FormImportPCLOT) writes one category file per code,
    ' with its header and the draw made: the spread draw places all eight of M81, of eight leagues.
    <Fact>
    Public Sub Batch_import_writes_one_category_file_per_code()
        SetLang(eLang.Fr)
        Dim Fich = Classeur("Lot", {"Nom", "Prénom", "Code", "Ligue", "Club"},
                            {"DUPONT", "Jean", "M66", "IDF", "Club A"}, {"MARTIN", "Paul", "M66", "WAL", "Club B"},
                            {"SATO", "Ken", "M66", "TOK", "Club C"}, {"ROSSI", "Luca", "M73", "LAZ", "Club E"},
                            {"SILVA", "Joao", "M73", "SP", "Club F"}, {"ABE", "Jo", "M81", "L1", "C1"}, {"BIRO", "Jo", "M81", "L2", "C2"},
                            {"CANO", "Jo", "M81", "L3", "C3"}, {"DOLE", "Jo", "M81", "L4", "C4"}, {"EDER", "Jo", "M81", "L5", "C5"}, {"FINK", "Jo", "M81", "L6", "C6"},
                            {"GUY", "Jo", "M81", "L7", "C7"}, {"HUET", "Jo", "M81", "L8", "C8"})
        NamF = Fich
        LotDossier = NewDir() : LotTitre = "Open Lot" : LotDiscipline = "1" : LotTirage = 1 : LotRepêchage = 3
        xlApp = CreateObject("Excel.Application")
        Using f As New FormImportPCLOT
            Invoke(f, "FormImportPCLOT_Load")
            f.ListBox1.SelectedIndex = 0
            Invoke(f, "ListBox1_DoubleClick")
            Assert.Equal({"M66 Nb= 3", "M73 Nb= 2", "M81 Nb= 8"}, f.CheckedListBox1.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
            For k = 0 To 2
                f.CheckedListBox1.SetItemChecked(k, True)
            Next
            TabNomsFichiers_LOT = Nothing
            Dialogs.AnswerDialogs(Sub() Invoke(f, "ButtonOK_Click"))
        End Using
        Assert.Equal(3, TabNomsFichiers_LOT.Length)
        Dim M81 = File.ReadAllLines(TabNomsFichiers_LOT(2))
        Assert.Equal(M81.Skip(10).Take(8).OrderBy(Function(n) n), M81.Skip(74).Take(8).Where(Function(n) Trim(n) <> "").OrderBy(Function(n) n))
        Dim M66 = File.ReadAllLines(TabNomsFichiers_LOT(0))
        ' Slot 2 is the file name without extension (Mono keeps what precedes a "\" in it).
        Assert.Equal({"Open Lot", "30"}, {M66(0), M66(3)})
        Assert.EndsWith("M66", M66(2))
        Assert.Equal({"DUPONT Jean-IDF-Club A", "MARTIN Paul-WAL-Club B", "SATO Ken-TOK-Club C"}, M66.Skip(10).Take(3).ToArray())
        ' Three competitors: no draw, the list is copied in order into the table.
        Assert.Equal(M66.Skip(10).Take(3).ToArray(), M66.Skip(74).Take(3).ToArray())
        Assert.EndsWith("M73", File.ReadAllLines(TabNomsFichiers_LOT(1))(2))
    End Sub

    ' The header of a batch file: the table for the number of competitors and the repechage chosen.
    <Fact>
    Public Sub Batch_header_takes_the_table_for_the_number_and_the_repechage()
        Dim TH() As String = Nothing
        LotRepêchage = 3 : LotTirage = 1
        Assert.Equal(1, int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH(12, TH))
        Assert.Equal("163", TH(3))
        LotRepêchage = 2
        int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH(40, TH)
        Assert.Equal("641", TH(3))
        int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH(8, TH)
        Assert.Equal("81", TH(3))
        int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH(5, TH)
        Assert.Equal("50", TH(3))
    End Sub

    ' The spread draw of a batch places every competitor once, the seeded one first.
    <Fact>
    Public Sub Batch_draw_places_each_competitor_once_the_seeded_first()
        ChargEntréesDsTab(6)
        Dim Brin = {"A-X", "B-Y", "C-Z", "D-X", "E-Y", "F-Z"}
        Dim Tb = Tirage_de_TB(Brin, {"C-Z"})
        Assert.Equal(8, Tb.Length)
        Assert.Equal(Brin.OrderBy(Function(s) s), Tb.Where(Function(s) s <> "").OrderBy(Function(s) s))
        Assert.Equal("C-Z", Tb(Array.IndexOf(EntréesDansTab, 1)))
    End Sub

    ' The league column goes when all entries share it; with two leagues it stays.
    <Fact>
    Public Sub League_column_goes_only_when_all_share_it()
        Dim Tb = {"M66$DUPONT$FRA$IDF$Club A", "M66$MARTIN$BEL$IDF$Club B"}
        Dans_Tb_Enlève_la_colonne_ligue_si_tous_de_la_même_ligue(Tb)
        Assert.Equal({"M66$DUPONT$FRA$Club A", "M66$MARTIN$BEL$Club B"}, Tb)
        Dans_Tb_Enlève_la_colonne_ligue_si_tous_de_la_même_ligue(Tb)
        Assert.Equal({"M66$DUPONT$FRA$Club A", "M66$MARTIN$BEL$Club B"}, Tb)
    End Sub
    ' The program opens its templates as folder & "\Tables\DocTab8.odt". Without MONO_IOMAP, Mono
    ' reads that path in some calls as a file named "bin\Tables\DocTab8.odt" beside the folder and
    ' in others as Tables/DocTab8.odt: the template is put in both places for the run (xunit runs
    ' a shadow copy of the program; the template comes from the build's folder). Returns the
    ' text the stand-in writes beside the template when the document is shown.
    Private Shared Function Modèle(Nom As String) As Func(Of String())
        Dim Dossier = Path.GetDirectoryName(GetType(ModuleOOo).Assembly.Location)
        Dim Source = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tables", Nom)
        Dim Copies = {Dossier & "\Tables\" & Nom, Path.Combine(Dossier, "Tables", Nom)}
        Directory.CreateDirectory(Path.Combine(Dossier, "Tables"))
        For Each c In Copies
            File.Copy(Source, c, True)
            File.Delete(c & ".txt")
        Next
        Return Function() File.ReadAllLines(Copies.First(Function(c) File.Exists(c & ".txt")) & ".txt")
    End Function

    ' The entries of a sheet of 8 as FormTABINT8 gives them: names 1-8, the podium 26-33, their
    ' countries from 34 and 42.
    Private Shared Function Feuille8() As String()
        Dim tbw(64) As String
        For i = 1 To 64 : tbw(i) = "" : Next
        For i = 1 To 8
            tbw(i) = Split(Noms8(i - 1), "-")(0)
            tbw(i + 33) = Split(Noms8(i - 1), "-")(1)
        Next
        tbw(26) = tbw(1) : tbw(42) = "FRA"
        Return tbw
    End Function

    ' OpenOffice: the bracket document's frames "id1".. receive the names and the flags.
    <Fact>
    Public Sub Bracket_document_through_OpenOffice_fills_the_frames()
        SetLang(eLang.Fr)
        Dim Lu = Modèle("DocTab8.odt")
        Dialogs.Shown.Clear()
        Dialogs.AnswerDialogs(Sub() ModuleOOo.AfficheTABOOo(Feuille8(), 8))
        Assert.Empty(Dialogs.Shown)
        Dim L = Lu()
        Assert.StartsWith("Frame1" & vbTab & " DUPONT Jean" & vbTab & "[image: ", L(0))
        Assert.EndsWith("fr.gif]", L(0))
        Assert.Equal("Frame2" & vbTab & " MARTIN Paul", Split(L(1), vbTab & "[")(0))
        Assert.Equal("Frame9" & vbTab & "", L(8))
    End Sub

    ' Word: the same entries go into the text boxes of the Word template.
    <Fact>
    Public Sub Bracket_document_through_Word_fills_the_text_boxes()
        SetLang(eLang.Fr)
        Dim Lu = Modèle("DocTab8.doc")
        Dialogs.AnswerDialogs(Sub() ModuleTABINT.AfficheTABWORD(Feuille8(), 8))
        Dim L = Lu()
        Assert.StartsWith("TextBox1" & vbTab & " DUPONT Jean" & vbTab & "[image: ", L(0))
        Assert.Equal("TextBox3" & vbTab & " SATO Ken", Split(L(2), vbTab & "[")(0))
    End Sub

    ' A template that is missing is named in the message, and nothing is written.
    <Fact>
    Public Sub Bracket_document_without_its_template_says_which_is_missing()
        SetLang(eLang.Fr)
        Dialogs.Shown.Clear()
        Dialogs.AnswerDialogs(Sub() ModuleOOo.AfficheTABOOo(Feuille8(), 16))
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains(TabLangCur(224)) And s.Contains("DocTab16.odt"))
    End Sub
    ' Runs a print of a sheet: the report viewer (Form2) it opens is read, then closed; Dialogs
    ' answers the other modal forms.
    Private Shared Function TexteDuViewer(Action As Action) As String
        Dim Texte As String = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                   Dim v = TryCast(f, Form2)
                                   If v IsNot Nothing AndAlso v.Modal Then Texte = v.CrystalReportViewer1.Controls(0).Text : v.Close()
                               Next
                           End Sub
        t.Start()
        Try
            Dialogs.AnswerDialogs(Action)
        Finally
            t.Stop() : t.Dispose()
        End Try
        Return Texte
    End Function

    ' The print icon of a sheet shows its report with the names and results of the sheet;
    ' in trial mode it only says that the function is for registered users.
    <Fact>
    Public Sub Print_icon_of_a_sheet_shows_its_names_in_the_viewer()
        SetLang(eLang.Fr)
        MetFichDansgTab(Chp(NewDir(), "M-66", "84", Noms8))
        Using f As New Form8DR
            Invoke(f, "Form8DR_Load")
            Dim Texte = TexteDuViewer(Sub() Invoke(f, "PictureBox1_Click"))
            Assert.Contains("SATO Ken-JPN-TOK-Club C", Texte)
            Assert.Contains(TabLangCur(52), Texte)
            ModeEssai = True
            Try
                Dialogs.Shown.Clear()
                Assert.Null(TexteDuViewer(Sub() Invoke(f, "PictureBox1_Click")))
                Assert.Contains(Dialogs.Shown, Function(s) s.Contains(TabLangCur(210)))
            Finally
                ModeEssai = False
            End Try
        End Using
    End Sub
    ' FormReqRGC keeps the header and footer of the grade-championship report, and the
    ' report that ImprR builds for a sheet (as its RGC label does) shows them with the names.
    <Fact>
    Public Sub Grade_championship_report_has_the_header_and_footer_of_FormReqRGC()
        SetLang(eLang.Fr)
        MetFichDansgTab(Chp(NewDir(), "M-66", "84", Noms8))
        NomCat = "M-66" : Title = "Open de Paris" : nConcurrents = 8
        EraseTypTabDefault() : TypTabR84 = True
        Using r As New FormReqRGC
            Invoke(r, "FormReqRGC_Load")
            r.TextBox1.Text = "Ligue IDF"
            r.TextBox4.Text = "Pied RGC"
            Invoke(r, "ButOK_Click")
        End Using
        Assert.Equal("Ligue IDF", Microsoft.Win32.Registry.GetValue(MonRegistre, "RGCText1", ""))
        Using f As New Form8DR
            Invoke(f, "Form8DR_Load")
            Dim Tab = f.GetType().GetField("Tab8DRAvanceText", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
            Dim Texte = TexteDuViewer(Sub() ImprR(f, Tab, f, Tab))
            Assert.Contains("Ligue IDF", Texte)
            Assert.Contains("Pied RGC", Texte)
            Assert.Contains("Open de Paris - M-66", Texte)
            Assert.Contains("DUPONT Jean", Texte)
        End Using
    End Sub
    ' The print button of the keyboard help hands the window to PrintForm (its preview, or
    ' Mono's refusal where no printer is installed) and gives its buttons back afterwards.
    <Fact>
    Public Sub Keyboard_help_prints_through_PrintForm()
        SetLang(eLang.Fr)
        Using f As New FormAideW
            f.Show()
            Dialogs.Shown.Clear()
            Dialogs.AnswerDialogs(Sub() Invoke(f, "ButtonIMPR_Click"))
            Assert.NotEmpty(Dialogs.Shown)
            Assert.True(f.ButtonIMPR.Visible And f.ButtonOK.Visible)
            Assert.False(f.Label1.Visible)
            Assert.Equal(TabLangCur(312), f.Label1.Text)
        End Using
    End Sub
    ' The champion area of the finished 16 sheet (code 165) shows each of its fields once:
    ' CHP(342) goes to its own box.
    <Fact>
    Public Sub Finished_16_sheet_shows_every_field_of_its_champion_area()
        SetLang(eLang.En)
        Dim Noms16 = Noms8.Concat(Noms8.Select(Function(n) "B" & n)).ToArray()
        Dim Fich = Chp(NewDir(), "M-73", "165", Noms16)
        Dim Tb = File.ReadAllLines(Fich)
        Tb(342) = "FIELD342" : Tb(343) = "FIELD343"
        ModSorties.int_Rep_IMP_0_Or_PDF_1 = 1
        ModSorties.strPathForPDF = NewDir()
        ModSorties.SortiesCats(Tb, Tb(3), Tb(2), Tb(0), Tb(4), Fich)
        Dim Txt = PdfText(ModSorties.PathSlash)
        Assert.Contains("FIELD342", Txt)
        Assert.Contains("FIELD343", Txt)
    End Sub

    ' The finished 32 sheet (code 325) shows the score of bout 33 (CHP(932)) in its own box.
    <Fact>
    Public Sub Finished_32_sheet_shows_the_score_of_bout_33_in_its_own_box()
        SetLang(eLang.En)
        Dim Fich = Chp(NewDir(), "M-90", "325", Noms8)
        Dim Tb = File.ReadAllLines(Fich)
        Tb(932) = "SCORE932"
        ModSorties.int_Rep_IMP_0_Or_PDF_1 = 1
        ModSorties.strPathForPDF = NewDir()
        ModSorties.SortiesCats(Tb, Tb(3), Tb(2), Tb(0), Tb(4), Fich)
        Assert.Contains("SCORE932", PdfText(ModSorties.PathSlash))
    End Sub

    ' A full catalogue of 64 lines, two of them dash lines, holds 62 competitors.
    <Fact>
    Public Sub Full_catalogue_does_not_count_its_dash_lines()
        Dim Tb(1902) As String
        For i = 10 To 73 : Tb(i) = "NOM" & i & "-FRA" : Next
        Tb(20) = "- - - - - - - - - - - - - - - - -" : Tb(40) = Tb(20)
        Assert.Equal(62, ModSorties.intNconcurrents(Tb))
    End Sub

    ' Saving a category opened on the network: a file that was shorter than 1903 lines is
    ' written whole, and a slot shortened since loading goes back as it was loaded.
    <Fact>
    Public Sub Network_save_writes_the_whole_file_and_keeps_the_loaded_slot()
        Dim Fich = Chp(NewDir(), "M-81", "84", Noms8)
        Dim Court = Path.Combine(NewDir(), "court.chp")
        File.WriteAllLines(Court, File.ReadAllLines(Fich).Take(1000), Encoding.UTF8)
        OuvertEnRéseau = True : ServerDéfaillant = False
        Try
            For Each f In {Fich, Court}
                Moduletestparam.MetFichDansgTab(f)
                gPthFichCat = f
                gTab(10) = "DUPONT"
                gTab(1500) = "RESULT"
                Moduletestparam.SavegTabDnsFich()
                Dim Lu = File.ReadAllLines(f)
                Assert.Equal(1903, Lu.Length)
                Assert.Equal({Noms8(0), "RESULT"}, {Lu(10), Lu(1500)})
            Next
        Finally
            OuvertEnRéseau = False
        End Try
    End Sub
    ' The grade-championship points of a table of pools before any final-table bout is
    ' recorded: each competitor has 0.
    <Fact>
    Public Sub Final_table_points_before_any_bout_are_zero()
        ReDim Moduletestparam.gTab(1902)
        For i = 0 To 2 : Moduletestparam.gTab(74 + i) = Noms8(i) : Next
        Moduletestparam.nConcurrents = 3
        Dim T = ModOptions.TabDesPtsRGCDuTabFinalTabDePoules()
        Assert.Equal({Noms8(0), "0", Noms8(2), "0"}, {T(0, 0), T(0, 1), T(2, 0), T(2, 1)})
    End Sub
End Class
