''' <summary>
''' Small placement helpers shared by the sheets, the scoreboards and ModuleAffichage.
''' </summary>
Module ModuleDiverses

    ''' <summary>
    ''' Centres x horizontally on Ctlmod (same parent for both).
    ''' </summary>
    Public Sub Centre_Ctlx_sur_Ctlmod(ByVal x As Control, ByVal Ctlmod As Control)
        x.Left = Ctlmod.Left + (Ctlmod.Width - x.Width) \ 2
    End Sub

    ''' <summary>
    ''' Centres x vertically on Ctlmod (same parent for both).
    ''' </summary>
    Public Sub Centre_Vertical_Ctlx_sur_Ctlmod(ByVal x As Control, ByVal Ctlmod As Control)
        x.Top = Ctlmod.Top + (Ctlmod.Height - x.Height) \ 2
    End Sub

    ''' <summary>
    ''' Centres the controls named Ctrl1 and Ctrl2 of Frm horizontally on the one named CtrlMod,
    ''' each keeping its own height (the sheets stack them above it, as their designers place
    ''' them); a name missing from the form leaves the others as they are.
    ''' </summary>
    Public Sub Centre_Ctrl1_Ctrl2(ByVal Frm As Form, ByVal Ctrl1 As String, ByVal Ctrl2 As String, ByVal CtrlMod As String)
        Dim C1() As Control = Frm.Controls.Find(Ctrl1, True)
        Dim C2() As Control = Frm.Controls.Find(Ctrl2, True)
        Dim CM() As Control = Frm.Controls.Find(CtrlMod, True)
        If C1.Length = 0 Or C2.Length = 0 Or CM.Length = 0 Then Exit Sub
        Centre_Ctlx_sur_Ctlmod(C1(0), CM(0))
        Centre_Ctlx_sur_Ctlmod(C2(0), CM(0))
    End Sub
    ' ------------------------------------------------ Grade-championship report (ModOptions)

    ' The bye line of the sheets.
    Private Const LigneVide As String = "- - - - - - - - - - - - - - - - -"

    ''' <summary>
    ''' The text padded with spaces (or cut) to Lg characters, so the names line up.
    ''' </summary>
    Public Function FormateText(ByVal ch As String, ByVal Lg As Integer) As String
        If ch Is Nothing Then ch = ""
        If Len(ch) >= Lg Then Return Mid(ch, 1, Lg)
        Return ch & Space(Lg - Len(ch))
    End Function

    ''' <summary>
    ''' The provenance (zone) of a line "name-zone-club - points": its second "-" field, trimmed.
    ''' </summary>
    Public Function PartieZone(ByVal ch As String) As String
        If ch Is Nothing Then Return ""
        Dim tb() As String = Split(ch, "-")
        If UBound(tb) > 0 Then Return Trim(tb(1)) Else Return ""
    End Function

    ''' <summary>
    ''' Sorts the first n lines of tb by zone, then by name, so that the report groups each zone.
    ''' </summary>
    Public Sub TriTabZone(ByVal n As Integer, ByRef tb() As String)
        If n < 2 Then Exit Sub
        Dim Clés(n - 1) As String
        For i = 0 To n - 1
            Clés(i) = PartieZone(tb(i)) & Chr(1) & tb(i)
        Next
        Array.Sort(Clés, tb, 0, n, StringComparer.CurrentCultureIgnoreCase)
    End Sub

    ''' <summary>
    ''' A bout counts for the grade points when both sides are competitors (not blank, not a bye)
    ''' and not the same one.
    ''' </summary>
    Public Function MatchRGC(ByVal NomPerdant As String, ByVal NomVainqueur As String) As Boolean
        If Trim(NomPerdant) = "" Or Trim(NomVainqueur) = "" Then Return False
        If Trim(NomPerdant) = LigneVide Or Trim(NomVainqueur) = LigneVide Then Return False
        Return Trim(NomPerdant) <> Trim(NomVainqueur)
    End Function

    ''' <summary>
    ''' True when the competitor lost a bout of the category by disqualification: a result (name,
    ''' name, loser, score from slot 801 on) whose loser is Nom and whose score holds "X".
    ''' </summary>
    Public Function EliminéX(ByVal Nom As String) As Boolean
        If Trim(Nom) = "" Then Return False
        For i = RESULTSdeb To RESULTSfin - 3 Step 4
            If NomSansExt(gTab(i + 2)) = Nom And InStr(gTab(i + 3), "X") <> 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' A bout's score "winner/loser" turned into points "V_P": the winner's marks left after the
    ''' loser's are taken away, read as 10, 7, 5 or 0 (as Mil2PtsSimple reads them); the loser
    ''' gets 0.
    ''' </summary>
    Public Function conv_FenRes_en_ptsV_ptsP(ByVal ch As String) As String
        If InStr(ch, "/") = 0 Then Return "0_0"
        Dim PtsV As String = ScoreGauche(ch)
        Dim PtsP As String = ScoreDroite(ch)
        Return Mil2PtsSimple(strSoustract_PtsV_PtsP(PtsV, PtsP)) & "_0"
    End Function
End Module
