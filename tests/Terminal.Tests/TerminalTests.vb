Imports System.Reflection
Imports System.Windows.Forms

' The forms and the module's tables are shared by the whole program, so the tests run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The jobs of Terminal, driven through FormMain's and the viewers' own handlers.
Public Class TerminalTests

    'FormMain's load sets the language of the texts before anything opens
    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts with language 2 set, as
        ' FormMain's load would set it.
        Terminal.ModLangages.SetLang(2)
    End Sub

    Private Shared Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "term_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Unlike the PodiumPrj helper, this one fills in no default arguments and finds public as well
    ''' as private methods.
    ''' </summary>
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
        ' Slot 3 holds the type code, and slots 10 onwards hold n entrants named "NOMi
        ' Prénom-CLUB".
        Dim t(1902) As String
        For i = 0 To 1902 : t(i) = "" : Next
        t(0) = "Open" : t(2) = "-66kg" : t(3) = code : t(4) = "20261214100000"
        For i = 0 To n - 1 : t(10 + i) = "NOM" & i & " Prénom-CLUB" : Next
        ' Draw slots 74 to 137 hold "T" and their own number, so a box showing "T74" proves that
        ' it reads slot 74.
        For i = 74 To 137 : t(i) = "T" & i : Next
        ' The file is always named cat.chp, so each test needs its own folder. Encoding.UTF8
        ' writes a byte order mark before the text.
        Dim p = Path.Combine(dir, "cat.chp")
        File.WriteAllLines(p, t, System.Text.Encoding.UTF8)
        Return p
    End Function

    <Fact>
    Public Sub CallRoom_prp_files_land_on_their_mats_and_are_deleted()
        Dim d = NewDir()
        ' A call file holds "category$mat", a blank line, the current pair, a blank line, the next
        ' pair and three blank lines. This one goes to mat 3, with names shortened, as in "DUPONT
        ' Jean-Lyon" to "DUPONT J.-Lyon".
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
            ' One tick per waiting file; afterwards mats 1 and 8 are filled and mat 3 still shows
            ' the first call.
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Assert.Equal("Minimes", frm.Lab_Cat_1.Text)
            Assert.Equal("Juniors", frm.Lab_Cat_8.Text)
            Assert.Equal("Cadets -66kg", frm.Lab_Cat_3.Text)
            Assert.Empty(Directory.GetFiles(d, "*.prp"))
        End Using
    End Sub

    'A call file without "$" or with too few lines is dropped, so the next one still lands; an empty one just created waits for its writer
    <Fact>
    Public Sub CallRoom_drops_a_malformed_prp_file_and_goes_on()
        Dim d = NewDir()
        Using f As New Terminal.FormMain
            SetField(f, "DossierMaitre", d)
            Dim frm = CType(Field(f, "frm"), Terminal.FormFensatia)
            ' No "$" in the first line, so the file is deleted without landing anywhere.
            File.WriteAllLines(Path.Combine(d, "a.prp"), {"Cadets -66kg", "", "DUPONT Jean-Lyon", "MARTIN Paul-Nice", "", "DURAND Luc-Paris", "PETIT Marc-Metz", "", "", ""})
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Assert.False(File.Exists(Path.Combine(d, "a.prp")))
            ' Only three lines, too few for a call, so this file is dropped as well.
            File.WriteAllLines(Path.Combine(d, "b.prp"), {"Minimes$1", "", "A B-X"})
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Assert.False(File.Exists(Path.Combine(d, "b.prp")))
            ' An empty file is left in place, so that its writer can still fill it.
            File.WriteAllText(Path.Combine(d, "c.prp"), "")
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Assert.True(File.Exists(Path.Combine(d, "c.prp")))
            File.WriteAllLines(Path.Combine(d, "c.prp"), {"Juniors$8", "", "I J-X", "K L-Y", "", "M N-Z", "O P-W", "", "", ""})
            Invoke(f, "Timer1_Tick", f, EventArgs.Empty)
            Assert.Equal("Juniors", frm.Lab_Cat_8.Text)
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

    ''' <summary>
    ''' Surname kept, then the first name's initial in capitals with a dot; extra spaces vanish, a
    ''' single word stays as is, and an empty string gives an empty string.
    ''' </summary>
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
        ' Results go four slots per bout from 801: bout 1 fills 801 + 4 × 1 = 805 through 808, so
        ' r(1, 0) lands at 805 and r(1, 3) at 808.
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
        ' Slot 12's dashed line is an empty place and is not counted; counting stops at the first
        ' empty slot, 15. That gives 5 − 1 = 4.
        Terminal.Moduletestparam.gTab(12) = "- - - - - - - - - - - - - - - - -"
        Assert.Equal(4, Terminal.ModInit.intNb_De_Concurrents())
    End Sub

    'Answers the next file dialog with the given path (Mono's dialog is a modal form of its own); closes any other modal form (the MsgBox that follows).
    Private Shared Sub AnswerFileDialog(fichier As String, action As Action)
        ' Every modal form is first offered as a file dialog; one that is not a file dialog, such
        ' as the MsgBox that follows, is closed.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal AndAlso Not Dialogs.AnswerFileDialog(f, fichier) Then f.Close()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    'Opens the category file as FormMain does before it opens a sheet
    Private Shared Sub Ouvre(chp As String)
        ' Order matters: gTab must hold the file before intNb_De_Concurrents counts from it.
        Terminal.Moduletestparam.gPthFichCat = chp
        Terminal.Moduletestparam.MetFichDansgTab(chp)
        Terminal.Moduletestparam.nConcurrents = Terminal.ModInit.intNb_De_Concurrents()
    End Sub

    <Fact>
    Public Sub AltF_merges_the_other_file_and_AltE_copies_it()
        Dim d = NewDir()
        Dim chp = NewChp(d, "166", 16)
        Dim autre = File.ReadAllLines(chp)
        ' In the opened file, slots 805 and 808 are empty and must come from the other file; 806
        ' is set in both and must keep the opened table's "gardé".
        autre(805) = "R" : autre(808) = "10 / 0" : autre(806) = "différent"
        File.WriteAllLines(Path.Combine(d, "autre.chp"), autre, System.Text.Encoding.UTF8)
        Ouvre(chp)
        Terminal.Moduletestparam.gTab(806) = "gardé"
        AnswerFileDialog(Path.Combine(d, "autre.chp"), Sub() Terminal.ModInit.FusionAvecgPthFichCat())
        Dim fusion = File.ReadAllLines(chp)
        Assert.Equal("R", fusion(805))
        Assert.Equal("gardé", fusion(806))
        Assert.Equal("10 / 0", fusion(808))
        AnswerFileDialog(Path.Combine(d, "copie.chp"), Sub() Terminal.ModInit.CopieVers())
        Assert.Equal(File.ReadAllLines(chp), File.ReadAllLines(Path.Combine(d, "copie.chp")))
    End Sub

    <Fact>
    Public Sub Closing_TABINT16_writes_the_sheet_back_to_the_file()
        Dim d = NewDir()
        Dim chp = NewChp(d, "166", 16)
        Ouvre(chp)
        ' Not in a Using block: the test closes the shown form itself and then reads the file that
        ' closing wrote.
        Dim f As New Terminal.FormTABINT16
        f.Show()
        f.TextBox42.Text = "NOM1"
        f.TextBox66.Text = "NOM2"
        f.Close()
        Dim t = File.ReadAllLines(chp)
        ' The names in TextBox42 and TextBox66 are joined by "-" in slot 1500; slot 1501 has no
        ' names and holds only "-".
        Assert.Equal("NOM1-NOM2", t(1500))
        Assert.Equal("-", t(1501))
    End Sub

    'Alt+F and the network button run the sheet's Load again: the file is still followed once a tick
    <Fact>
    Public Sub TABINT16_Load_run_again_follows_the_file_once_a_tick()
        Dim d = NewDir()
        Ouvre(NewChp(d, "166", 16))
        Using f As New Terminal.FormTABINT16
            f.Show()
            Invoke(f, "FormTABINT16_Load", f, EventArgs.Empty)
            Invoke(f, "FormTABINT16_Load", f, EventArgs.Empty)
            ' Timer1 is fetched as a property, because Visual Basic wraps WithEvents fields in
            ' properties.
            Dim t = CType(f.GetType().GetProperty("Timer1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Timer)
            ' The timer's private event field is looked up as "Tick" first and then as "onTimer";
            ' exactly one handler in its list means that loading twice more added no second
            ' subscription.
            Dim champ = If(GetType(Timer).GetField("Tick", BindingFlags.NonPublic Or BindingFlags.Instance), GetType(Timer).GetField("onTimer", BindingFlags.NonPublic Or BindingFlags.Instance))
            Assert.Equal(1, CType(champ.GetValue(t), EventHandler).GetInvocationList().Length)
        End Using
    End Sub

    <Fact>
    Public Sub Repechage_opens_enabled_goes_back_and_the_sheet_is_written_on_close()
        Dim d = NewDir()
        Dim chp = NewChp(d, "641", 64)
        Dim lignes = File.ReadAllLines(chp)
        lignes(464) = "REP3"
        ' Slot 464 gets "REP3"; after the repechage step and closing the sheet, this value must
        ' reach slot 527.
        File.WriteAllLines(chp, lignes, System.Text.Encoding.UTF8)
        Ouvre(chp)
        Dim f As New Terminal.Form64RI
        f.Show()
        Dim activée As Boolean = False
        ' The checks, the double-click and the Escape run from timer ticks, because the test
        ' expects the click below to return only after Escape closes the repechage window.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               If Not f.frmRep.Visible Then Exit Sub
                               t.Stop()
                               activée = f.frmRep.Enabled
                               Invoke(f.frmRep, "TextBox1_DoubleClick", f.frmRep.TextBox3, EventArgs.Empty)
                               Invoke(f.frmRep, "Form64RIrep_KeyUp", f.frmRep, New KeyEventArgs(Keys.Escape))
                           End Sub
        t.Start()
        Invoke(f, "ButtonRepêchage_Click", f, EventArgs.Empty)
        Assert.True(activée)
        Assert.True(f.Visible)
        Assert.True(f.Enabled)
        f.Close()
        Assert.Equal("REP3", File.ReadAllLines(chp)(527))
    End Sub

    'Terminal.exe "file.chp" with three competitors opens DortaTro's own Form3 with the draw, then follows the file
    <Fact>
    Public Sub A_three_file_opens_DortaTros_sheet_with_the_draw_and_follows_the_file()
        Dim d = NewDir()
        ' Type "30" with three entrants, whose draw at 74–76 is replaced by real names; Fcom holds
        ' the path as a command-line file would.
        Dim chp = NewChp(d, "30", 3)
        Dim lignes = File.ReadAllLines(chp)
        lignes(74) = "DUPONT Jean-Lyon" : lignes(75) = "MARTIN Paul-Nice" : lignes(76) = "DURAND Luc-Paris"
        File.WriteAllLines(chp, lignes, System.Text.Encoding.UTF8)
        Terminal.ModInit.Fcom = chp
        Dim vu As String = Nothing, suivi As String = Nothing
        Try
            Using f As New Terminal.FormMain
                Dim t As New Timer With {.Interval = 300}
                AddHandler t.Tick, Sub()
                                       Dim feuille = Application.OpenForms.OfType(Of Terminal.Form3).FirstOrDefault()
                                       If feuille Is Nothing OrElse Not feuille.Visible Then Exit Sub
                                       t.Stop()
                                       vu = feuille.TextBox1.Text
                                       lignes(74) = "PETIT Marc-Metz"
                                       File.WriteAllLines(chp, lignes, System.Text.Encoding.UTF8)
                                       ' The write time is moved a minute ahead, so the follow
                                       ' timer sees the file as newer and reloads it.
                                       File.SetLastWriteTime(chp, Date.Now.AddMinutes(1))
                                       Invoke(f, "TimerSuivi_Tick", f, EventArgs.Empty)
                                       suivi = feuille.TextBox1.Text
                                       feuille.Close()
                                   End Sub
                t.Start()
                Invoke(f, "PictureBox1_Click", f, EventArgs.Empty)
                t.Dispose()
            End Using
        Finally
            ' Fcom is cleared even on failure, so that later FormMain instances open no file by
            ' themselves.
            Terminal.ModInit.Fcom = ""
        End Try
        Assert.Equal("DUPONT Jean-Lyon", vu)
        Assert.Equal("PETIT Marc-Metz", suivi)
    End Sub

    'A 64 sheet (code 646), laid out by DortaTro's designer pieces, shows the draw and then follows the file on its timer
    <Fact>
    Public Sub A_646_sheet_shows_the_draw_and_follows_the_file()
        Dim d = NewDir()
        ' Type "646" with 64 entrants: TextBox1 first shows draw slot 74 ("T74"), and after slot
        ' 266 changes and one timer tick, it shows slot 266.
        Dim chp = NewChp(d, "646", 64)
        Ouvre(chp)
        Using f As New Terminal.FormTABINT64
            f.Show()
            Dim vu = f.TextBox1.Text
            Dim lignes = File.ReadAllLines(chp)
            lignes(266) = "PETIT Marc-Metz"
            File.WriteAllLines(chp, lignes, System.Text.Encoding.UTF8)
            Invoke(f, "MyTimerEvent", Nothing, EventArgs.Empty)
            Assert.Equal("T74", vu)
            Assert.Equal("PETIT Marc-Metz", f.TextBox1.Text)
        End Using
    End Sub
End Class
