' The judo board after the bout is decided, driven by its own keys.
Public Class JudoBoardTests

    Private Function NouveauBoardClavier() As FormMatchJUDO1024CLAV
        SetLang(2)
        Array.Clear(gTab, 0, gTab.Length)
        NomduRouge = "ROUGE-FRA" : NomDuBlanc = "BLEU-BEL" : NumMatch = "7"
        TypTabDePoules = False : MatchAnnulé = False : AfficheFinale = ""
        JudoTempsCombat = 240 : JudoTempsImmobIP = 20 : JudoTempsImmobWA = 10
        Dim F As New FormMatchJUDO1024CLAV
        F.Show()
        Return F
    End Function

    Private Sub Touche(ByVal F As Form, ByVal k As Keys)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, New Object() {New KeyEventArgs(k)})
    End Sub

    ' Red's third shido is hansoku-make: key 4 then starts no hold-down for red.
    <Fact>
    Public Sub DecidedBoutTakesNoHoldDown()
        Dim F As FormMatchJUDO1024CLAV = NouveauBoardClavier()
        Touche(F, Keys.D3) : Touche(F, Keys.D3) : Touche(F, Keys.D3)
        Assert.True(F.BoutFini())
        Touche(F, Keys.D4)
        Assert.Equal(-1, F.ImmobEnCours)
        F.Close()
    End Sub

    ' Red's shido taken away from a hansoku-make while red leads: the blue winner's banner goes.
    <Fact>
    Public Sub BannerFollowsAMarkTakenAway()
        Dim F As FormMatchJUDO1024CLAV = NouveauBoardClavier()
        Touche(F, Keys.D2) : Touche(F, Keys.D3) : Touche(F, Keys.D3) : Touche(F, Keys.D3)
        Assert.True(F.LabBannièreWinner.Visible)
        Touche(F, Keys.D3 Or Keys.Shift)
        Assert.False(F.LabBannièreWinner.Visible)
        F.Close()
    End Sub

    ' Level at the end of time, then red's ippon: the golden-score label goes with the winner shown.
    <Fact>
    Public Sub DecidingMarkTakesTheGoldenScoreLabelAway()
        Dim F As FormMatchJUDO1024CLAV = NouveauBoardClavier()
        Touche(F, Keys.D2) : Touche(F, Keys.D8)
        F.LabChronoMAIN.Text = intSStoMSSch(1)
        F.TimerMain_Tick(Nothing, EventArgs.Empty)
        Assert.True(F.LabGoldenScore.Visible)
        Touche(F, Keys.D1) : Touche(F, Keys.G)
        Assert.False(F.LabGoldenScore.Visible)
        Assert.False(F.GoldenScore)
        F.Close()
    End Sub

End Class
