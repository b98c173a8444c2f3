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

    Private Shared Function Privé(ByVal F As Object, ByVal Nom As String) As Object
        Dim T As Type = F.GetType()
        Dim Fl = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim Champ = T.GetField("_" & Nom, Fl)
        If Champ IsNot Nothing Then Return Champ.GetValue(F)
        Return T.GetProperty(Nom, Fl).GetValue(F)
    End Function

    Private Shared Sub Appelle(ByVal F As Object, ByVal Nom As String, ParamArray Args() As Object)
        F.GetType().GetMethod(Nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(F, Args)
    End Sub

    Private Function NouveauBoardNewaza() As FormMatchNewaza1024
        SetLang(2)
        Array.Clear(gTab, 0, gTab.Length)
        NomduRouge = "ROUGE-FRA" : NomDuBlanc = "BLEU-BEL" : NumMatch = "8"
        TypTabDePoules = False : MatchAnnulé = False : AfficheFinale = ""
        NewazaTpsCombat = 360 : NewazaTpsMédic = 120 : b_Equipe = False : b_Equipe_NW = False
        Dim F As New FormMatchNewaza1024
        F.Show()
        Return F
    End Function

    ' Ne-waza: the main clock started again once it shows zero stops at zero and ends the bout.
    <Fact>
    Public Sub NewazaClockStartedAtZeroStopsAtZero()
        Dim F As FormMatchNewaza1024 = NouveauBoardNewaza()
        Dim Chrono As Label = CType(Privé(F, "LabChronoMAIN"), Label)
        Dim Minuteur As Timer = CType(Privé(F, "TimerMain"), Timer)
        Chrono.Text = intSStoMSSch(0)
        Minuteur.Enabled = True
        Appelle(F, "TimerMain_Tick", Nothing, EventArgs.Empty)
        Assert.Equal(intSStoMSSch(0), Chrono.Text)
        Assert.False(Minuteur.Enabled)
        F.Close()
    End Sub

    ' Ne-waza: a clear with only a shido on the board takes the shido away.
    <Fact>
    Public Sub NewazaClearTakesShidosAway()
        Dim F As FormMatchNewaza1024 = NouveauBoardNewaza()
        Dim Panneau As Label = CType(Privé(F, "LabShidoBluePanel"), Label)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Panneau, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)})
        Assert.Equal("1", Panneau.Text)
        Appelle(F, "SauveAvantClear")
        Assert.Equal("Shido", Panneau.Text)
        F.Close()
    End Sub

    ' Judo options reopened and confirmed keep the stored hold-down times: custom ones, and the
    ' 20/10/15 preset.
    <Theory>
    <InlineData(25, 10, 15)>
    <InlineData(20, 10, 15)>
    Public Sub JudoOptionsKeepStoredHoldDownTimes(ByVal IP As Integer, ByVal WA As Integer, ByVal YK As Integer)
        SetLang(1)
        Microsoft.Win32.Registry.SetValue(MonRegistre, "JudoTpsImmobIP", CStr(IP))
        Microsoft.Win32.Registry.SetValue(MonRegistre, "JudoTpsImmobWA", CStr(WA))
        Microsoft.Win32.Registry.SetValue(MonRegistre, "JudoRule2013", "N")
        JudoTempsImmobYK = YK : TpsAD = 0
        Using D As New FormOptionsJUDO
            D.Show()
            Appelle(D, "ButtonOK_Click", D, EventArgs.Empty)
        End Using
        Assert.Equal({IP, WA, YK}, {JudoTempsImmobIP, JudoTempsImmobWA, JudoTempsImmobYK})
        Assert.Equal(Tps25AD, TpsAD)
        Assert.Equal(CStr(YK), Microsoft.Win32.Registry.GetValue(MonRegistre, "JudoTpsImmobYK", ""))
    End Sub

End Class
