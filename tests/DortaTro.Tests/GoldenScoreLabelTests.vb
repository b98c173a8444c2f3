' Issue 24, point 2: level at the end of time, then red's ippon: the golden-score label goes with
' the winner shown, and G starts no golden score on the decided bout.
Partial Public Class JudoBoardTests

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
