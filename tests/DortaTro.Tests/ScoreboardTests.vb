' The call screen and the scoreboards, driven through their own code as the sheets open
' them (names, match number and options in the shared globals, result read back after Close).
Public Class ScoreboardTests

    Private Sub NouveauBout(ByVal Num As String)
        SetLang(2)
        Array.Clear(gTab, 0, gTab.Length)
        NomduRouge = "ROUGE-FRA" : NomDuBlanc = "BLEU-BEL"
        NomDuVainqueur = "" : NomDuPerdant = "" : PointsDuVainqueur = "" : PointsDuPerdant = ""
        NumMatch = Num : TypTabDePoules = False : MatchAnnulé = False : AfficheFinale = "" : chTicketTestRetB = ""
        JudoTempsCombat = 240 : JudoTempsImmobIP = 20 : JudoTempsImmobWA = 10
        intDuoNBJuges = 5 : intDuoNBdeSéries = 1 : intDuoScoreInt1déc2 = 2 : boolDuoNotesExtEnlevées = False
    End Sub

    ' The call screen shows the called and ready pairs and writes the call file.
    <Fact>
    Public Sub CallScreenShowsPairsAndWritesCallFile()
        NouveauBout("4")
        Dim Dossier As String = Path.Combine(Path.GetTempPath(), "dt6_appel")
        Directory.CreateDirectory(Dossier)
        gPthFichCat = Path.Combine(Dossier, "Seniors.chp")
        SePrépareRouge = "PRET-GER" : SePrépareBlanc = "AUSSI-ITA" : NumMatch2 = "5"
        Dim F As New FormAppel
        F.Show()
        Assert.Equal("ROUGE", F.Label3.Text)
        Assert.Equal("PRET-GER", F.Label5.Text)
        F.Close()
        Dim Lignes() As String = File.ReadAllLines(Path.Combine(Dossier, "Seniors.prp"))
        Assert.Equal("Seniors$" & NumDuTapis, Lignes(0))
        Assert.Equal({"ROUGE-FRA", "BLEU-BEL"}, {Lignes(2), Lignes(3)})
        Assert.Equal({"PRET-GER", "AUSSI-ITA"}, {Lignes(5), Lignes(6)})
    End Sub

    ' Judo: two waza-ari make ippon; the winner, the IWYS points and the ticket go back.
    <Fact>
    Public Sub JudoBoutEndsWithWinnerAndTicket()
        NouveauBout("3")
        Dim F As New FormMatchJUDO1024CLAV
        F.Show()
        F.Marque(FormMatchJUDO1024.Rouge, "W", True)
        F.Marque(FormMatchJUDO1024.Bleu, "S", True)
        Assert.False(F.BoutFini())
        F.Marque(FormMatchJUDO1024.Rouge, "W", True)
        Assert.True(F.BoutFini())
        F.Close()
        Assert.Equal("ROUGE-FRA", NomDuVainqueur)
        Assert.Equal("1200", PointsDuVainqueur)
        Assert.Equal("0001", PointsDuPerdant)
        Assert.StartsWith("Judo$1$2$0$$0$0$1$$", gTab(1603))
    End Sub

    ' The third shido is hansoku-make: the bout goes to the other side, the loser marked "H".
    <Fact>
    Public Sub JudoThirdShidoGivesTheBoutAway()
        NouveauBout("1")
        Dim F As New FormMatchJUDO1024TER
        F.Show()
        F.Marque(FormMatchJUDO1024.Rouge, "W", True)
        F.Marque(FormMatchJUDO1024.Rouge, "S", True)
        F.Marque(FormMatchJUDO1024.Rouge, "S", True)
        Assert.Equal(FormMatchJUDO1024.Rouge, F.Vainqueur())
        F.Marque(FormMatchJUDO1024.Rouge, "S", True)
        Assert.Equal(FormMatchJUDO1024.Bleu, F.Vainqueur())
        F.Close()
        Assert.Equal("BLEU-BEL", NomDuVainqueur)
        Assert.Equal("0103H", PointsDuPerdant)
    End Sub

    ' Osaekomi: waza-ari at JudoTempsImmobWA seconds, ippon (in its place) at JudoTempsImmobIP.
    <Fact>
    Public Sub JudoHoldDownScoresAtItsTimes()
        NouveauBout("2")
        Dim F As New FormMatchJUDO1024
        F.Show()
        F.BasculeImmob(FormMatchJUDO1024.Bleu)
        For s As Integer = 1 To 10
            F.TimerImmob_Tick(Nothing, EventArgs.Empty)
        Next
        Assert.Equal(1, F.WazaAris(FormMatchJUDO1024.Bleu))
        For s As Integer = 11 To 20
            F.TimerImmob_Tick(Nothing, EventArgs.Empty)
        Next
        Assert.Equal({1, 0}, {F.Ippons(FormMatchJUDO1024.Bleu), F.WazaAris(FormMatchJUDO1024.Bleu)})
        Assert.Equal(-1, F.ImmobEnCours)
        F.Close()
        Assert.Equal("BLEU-BEL", NomDuVainqueur)
    End Sub

    ' Level scores at the end of time open the golden score; closed level, the bout is hikiwake.
    <Fact>
    Public Sub JudoLevelBoutGoesToGoldenScoreOrHikiwake()
        NouveauBout("5")
        JudoTempsCombat = 1
        Dim F As New FormMatchJUDO1024
        F.Show()
        F.Marque(FormMatchJUDO1024.Rouge, "W", True)
        F.Marque(FormMatchJUDO1024.Bleu, "W", True)
        F.BasculeChronoMain()
        F.TimerMain_Tick(Nothing, EventArgs.Empty)
        Assert.True(F.LabGoldenScore.Visible)
        Assert.Equal("SonFinTemps", DernierSonJoué)
        F.DébuteGoldenScore()
        F.Marque(FormMatchJUDO1024.Bleu, "W", True)
        Assert.True(F.BoutFini())
        F.Marque(FormMatchJUDO1024.Bleu, "W", False)
        F.Close()
        Assert.Equal("Hikiwake", NomDuVainqueur)
    End Sub

    ' Duo: marks from the mini table and the keys; the higher total wins, the marks are kept.
    <Fact>
    Public Sub DuoBoutEndsWithWinnerAndTicket()
        NouveauBout("6")
        Dim F As New FormMatchDuoDéc1024
        F.Show()
        For Each v As Double In {9, 8.5, 9, 9, 7.5}
            F.MetNote(v)
        Next
        For Each v As Double In {8, 8, 8, 8, 8}
            F.MetNote(v)
        Next
        Assert.Equal("43.0", F.FormateTotal(F.Total(FormMatchDuoDéc1024.Rouge)))
        F.Close()
        Assert.Equal("ROUGE-FRA", NomDuVainqueur)
        Assert.Equal({"43.0", "40.0"}, {PointsDuVainqueur, PointsDuPerdant})
        Assert.StartsWith("Duo$9;8.5;9;9;7.5;;|", gTab(1606))
    End Sub

    ' With the extreme marks removed a series keeps its middle marks; equal totals are hikiwake.
    <Fact>
    Public Sub DuoExtremeMarksAndTie()
        NouveauBout("7")
        boolDuoNotesExtEnlevées = True
        Dim F As New FormMatchDuoDéc1024
        F.Show()
        For Each v As Double In {10, 6, 8, 8, 8}
            F.MetNote(v)
        Next
        Assert.Equal(24.0, F.TotalLigne(0))
        For Each v As Double In {8, 8, 8, 2, 9}
            F.MetNote(v)
        Next
        Assert.Equal(-1, F.Vainqueur())
        F.Close()
        Assert.Equal("Hikiwake", NomDuVainqueur)
    End Sub

    ' Duo with no score display chosen: a right click on the mini table gives the half point, and
    ' a click after a typed mark (waiting for its half) fills the next cell.
    <Fact>
    Public Sub DuoHalfPointsAndTypedMarks()
        NouveauBout("10")
        intDuoScoreInt1déc2 = 0 : intDuoNBJuges = 3
        Dim F As New FormMatchDuoDéc1024
        F.Show()
        Clic(F, "LabMini8", MouseButtons.Right)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, New Object() {New KeyEventArgs(Keys.D9)})
        Clic(F, "LabMini7")
        Assert.Equal({8.5, 9.0, 7.0}, {F.Notes(0, 0), F.Notes(0, 1), F.Notes(0, 2)})
        Assert.Equal("24.5", F.FormateTotal(F.TotalLigne(0)))
        F.Close()
    End Sub

    ' A click on a scoreboard label as the mouse gives it (the handlers read the button of the event
    ' or, as Control.MouseButtons, none, which they take as a left click).
    Private Sub Clic(ByVal F As Form, ByVal Nom As String, Optional ByVal Bouton As MouseButtons = MouseButtons.Left)
        Dim C As Control = F.Controls.Find(Nom, True)(0)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C, New Object() {New MouseEventArgs(Bouton, 1, 2, 2, 0)})
    End Sub

    ' Ne-waza: the 1 to 5 point labels count actions (right click takes one back); points decide.
    <Fact>
    Public Sub NewazaBoutEndsWithWinnerAndTicket()
        NouveauBout("8")
        NewazaTpsCombat = 360 : NewazaTpsMédic = 120 : b_Equipe = False : b_Equipe_NW = False
        Dim F As New FormMatchNewaza1024
        F.Show()
        Clic(F, "LabPts3Red") : Clic(F, "LabPts3Red")
        Clic(F, "LabPts2Blue") : Clic(F, "LabPts4Blue") : Clic(F, "LabPts4Blue", MouseButtons.Right)
        F.Close()
        Assert.Equal("ROUGE-FRA", NomDuVainqueur)
        Assert.Equal({"6", "2"}, {PointsDuVainqueur, PointsDuPerdant})
        Assert.StartsWith("  6  2000000", gTab(1608))
    End Sub

    ' Level points: the advantages decide the winner shown; closed level, the bout is hikiwake.
    <Fact>
    Public Sub NewazaAdvantagesDecideLevelPoints()
        NouveauBout("9")
        b_Equipe = False : b_Equipe_NW = False
        Dim F As New FormMatchNewaza1024
        F.Show()
        Clic(F, "LabPts2Red") : Clic(F, "LabPts2Blue") : Clic(F, "LabPtsAVBlue")
        Dim Gagnant As Object = GetType(FormMatchNewaza1024).GetMethod("WinIs_0Egal_1Red_2Blue_3NbAVRed_4NbAVBlue", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, Nothing)
        Assert.Equal(4, Gagnant)
        F.Close()
        Assert.Equal("Hikiwake", NomDuVainqueur)
    End Sub

    ' Fighting (FR board): red's ippon of part 1 as a click leaves it (1 mark, 2 points) wins.
    <Fact>
    Public Sub FightingBoutEndsWithWinnerAndTicket()
        NouveauBout("11")
        FightTempsCombat = 180 : FightTempsMédical = 120 : b_Equipe = False
        Dim F As New FormMatchFighting1024
        F.Show()
        F.LabIpponREDPart1.Text = "1" : F.LabPTSRED.Text = "2"
        F.Close()
        Assert.Equal("ROUGE-FRA", NomDuVainqueur)
        Assert.Contains("$Fighting$", gTab(1611))
    End Sub

    ' A click on the result opens the bout's timeline (FormTicketFight) with the names; a
    ' second click closes it.
    <Fact>
    Public Sub FightingResultClickShowsTheTimeline()
        NouveauBout("13")
        FightTempsCombat = 180 : FightTempsMédical = 120 : b_Equipe = False
        Dim F As New FormMatchFighting1024
        F.Show()
        Clic(F, "LabResult")
        Assert.True(FrmTicket.Visible)
        Assert.Equal({"ROUGE-FRA", "BLEU-BEL"}, {FrmTicket.LabelNomR.Text, FrmTicket.LabelNomB.Text})
        Clic(F, "LabResult")
        Assert.True(FrmTicketBascule)
        F.Close()
    End Sub

    ' A stored ticket cut short after its time opens with the fields it holds and its timeline.
    <Fact>
    Public Sub ShortTicketOpensWithTheFieldsItHolds()
        NouveauBout("18")
        chTicketTestRetB = "Fighting$1$2$Finale$M-66$1430"
        Using T As New FormTicketFight
            T.Show()
            Assert.Equal({"Finale", "M-66", "14:30"}, {T.LabelTitre.Text, T.LabelCatégorie.Text, T.LabelHeure.Text})
            Assert.NotNull(T.PictureBox1.Image)
        End Using
    End Sub

    ' Team match (EU board): the bouts won by each team are counted from the bout buttons.
    <Fact>
    Public Sub TeamBoutsCountVictoriesPerTeam()
        NouveauBout("12")
        b_Equipe = True
        Dim F As New FormMatchFightingBIS
        F.Show()
        F.Cbt1.BackColor = Drawing.Color.Red : F.Cbt2.BackColor = Drawing.Color.RoyalBlue : F.Cbt3.BackColor = Drawing.Color.Red
        Dim Compte = Function(Nom As String) CInt(GetType(FormMatchFightingBIS).GetMethod(Nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, Nothing))
        Assert.Equal({2, 1}, {Compte("nb_Vict_R"), Compte("nb_Vict_B")})
        F.Close()
        b_Equipe = False
    End Sub

    ' The ticket keeps the time the main chrono ran as the bout's duration ("105" for 1:05).
    <Fact>
    Public Sub FightingTicketKeepsTheBoutDuration()
        For Each Num As String In {"15", "16"}
            NouveauBout(Num)
            FightTempsCombat = 180 : FightTempsMédical = 120 : b_Equipe = False
            Dim F As Form = If(Num = "15", CType(New FormMatchFighting1024, Form), New FormMatchFightingBIS)
            F.Show()
            F.Controls.Find("LabChronoMAIN", True)(0).Text = "1:55"
            F.Close()
            Dim Ligne As String = gTab(1600 + CInt(Num))
            Assert.Equal("105", Split(Ligne.Substring(Ligne.IndexOf("Fighting$")), "$")(7))
        Next
    End Sub

    ' A second click on the result closes the ticket that the first click showed, on both boards.
    <Fact>
    Public Sub FightingSecondResultClickClosesTheShownTicket()
        NouveauBout("17")
        FightTempsCombat = 180 : FightTempsMédical = 120 : b_Equipe = False
        For Each F As Form In {New FormMatchFighting1024, New FormMatchFightingBIS}
            F.Show()
            Clic(F, "LabResult")
            Dim Montré As FormTicketFight = FrmTicket
            Assert.True(Montré.Visible)
            Clic(F, "LabResult")
            Assert.True(Montré.IsDisposed)
            F.Close()
        Next
    End Sub

End Class
