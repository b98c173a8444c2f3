''' <summary>
''' Judo scoreboard for one bout between NomduRouge (side 0, red/white) and NomDuBlanc (side 1,
''' blue). Ippon ends the bout, two waza-ari make ippon (waza-ari-awasete-ippon, ModeAwasete2018),
''' three shido give hansoku-make, the osaekomi clock scores waza-ari at JudoTempsImmobWA and
''' ippon at JudoTempsImmobIP seconds; level scores at the end of time go to the golden score,
''' where the first score or disqualification ends the bout. On closing, the winner, the points
''' ("IWYS": ippon, waza-ari, yuko, shido, winner first) and the bout's ticket (slot 1600 +
''' NumMatch, 1601 in pools) go back to the sheet. Left click adds, right click takes away.
''' </summary>
Public Class FormMatchJUDO1024
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabNomCat, LabelNoMatch, LabFinale, LabChronoMAIN, LabGoldenScore, LabResult, LabBannièreWinner As Label
    Friend WithEvents LabClear, LabQuit, LabAnnule, LabAide As Label
    Friend WithEvents PictFLAG, PictureBoxChrono As PictureBox
    Friend WithEvents LabNameRed, LabNameBlue As Label
    Friend WithEvents PicturePaysRouge, PicturePaysBlanc As PictureBox
    Friend WithEvents LabIpponRED, LabIpponBLUE, LabWazaAriRED, LabWazaAriBLUE, LabShidoRED, LabShidoBLUE As Label
    Friend WithEvents LabChronoImmobRED, LabChronoImmobBLUE, LabChronoMedRED, LabChronoMedBLUE As Label
    Friend WithEvents LabHansokuRED, LabHansokuBLUE, LabForfaitRED, LabForfaitBLUE, LabDécRED, LabDécBLUE As Label
    Friend WithEvents TimerMain, TimerImmob, TimerMédic As Timer

    'compteurs des deux côtés : 0 = rouge (NomduRouge), 1 = bleu/blanc (NomDuBlanc)
    Friend Ippons(1), WazaAris(1), Shidos(1) As Integer
    'marque de fin par pénalité ou abandon du côté perdant : "H" hansoku-make (3 shido), "X" direct, "F" forfait
    Friend FinPar(1) As String
    'vainqueur par décision des arbitres (-1 = aucun)
    Friend Décision As Integer = -1
    Friend ImmobEnCours As Integer = -1            'côté qui immobilise, -1 = aucun
    Friend ImmobSecondes As Integer
    Friend ImmobWAdonné As Boolean                  'le waza-ari de cette immobilisation est déjà donné
    Friend MédicEnCours As Integer = -1
    Friend GoldenScore As Boolean
    Friend Const Rouge As Integer = 0, Bleu As Integer = 1

    Private chSAVEnomCompletRED, chSAVEnomCompletBLUE As String
    Private CoulRED As Color = Color.Red
    Private CoulBLUE As Color = Color.RoyalBlue
    Private components As System.ComponentModel.IContainer
    Private MestoolTip As New ToolTip()

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Function NouveauLabel(ByVal Nom As String, ByVal Texte As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer, ByVal Taille As Single) As Label
        Dim L As New Label
        L.Name = Nom
        L.Text = Texte
        L.SetBounds(x, y, w, h)
        L.TextAlign = ContentAlignment.MiddleCenter
        L.Font = New Font("Microsoft Sans Serif", Taille, FontStyle.Bold)
        L.BorderStyle = BorderStyle.FixedSingle
        Me.Controls.Add(L)
        Return L
    End Function

    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.SuspendLayout()
        Me.ClientSize = New Size(1016, 700)
        Me.BackColor = Color.DimGray
        Me.KeyPreview = True
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Judo"
        LabNomCat = NouveauLabel("LabNomCat", "", 212, 8, 592, 36, 18) : LabNomCat.ForeColor = Color.White
        LabelNoMatch = NouveauLabel("LabelNoMatch", "", 8, 8, 60, 36, 18) : LabelNoMatch.ForeColor = Color.White
        LabFinale = NouveauLabel("LabFinale", "", 212, 48, 592, 30, 14) : LabFinale.Visible = False
        LabNameRed = NouveauLabel("LabNameRed", "", 8, 90, 490, 50, 20)
        LabNameBlue = NouveauLabel("LabNameBlue", "", 518, 90, 490, 50, 20)
        PicturePaysRouge = New PictureBox : PicturePaysRouge.SetBounds(8, 146, 60, 40) : PicturePaysRouge.SizeMode = PictureBoxSizeMode.StretchImage
        PicturePaysBlanc = New PictureBox : PicturePaysBlanc.SetBounds(948, 146, 60, 40) : PicturePaysBlanc.SizeMode = PictureBoxSizeMode.StretchImage
        Me.Controls.Add(PicturePaysRouge) : Me.Controls.Add(PicturePaysBlanc)
        LabIpponRED = NouveauLabel("LabIpponRED", "0", 80, 150, 120, 90, 48) : LabIpponBLUE = NouveauLabel("LabIpponBLUE", "0", 816, 150, 120, 90, 48)
        LabWazaAriRED = NouveauLabel("LabWazaAriRED", "0", 210, 150, 120, 90, 48) : LabWazaAriBLUE = NouveauLabel("LabWazaAriBLUE", "0", 686, 150, 120, 90, 48)
        LabShidoRED = NouveauLabel("LabShidoRED", "0", 340, 150, 90, 90, 36) : LabShidoBLUE = NouveauLabel("LabShidoBLUE", "0", 586, 150, 90, 90, 36)
        For Each L As Label In New Label() {LabIpponRED, LabWazaAriRED, LabShidoRED, LabIpponBLUE, LabWazaAriBLUE, LabShidoBLUE}
            L.BackColor = Color.Black : L.ForeColor = Color.White
        Next
        NouveauLabel("", "IPPON", 80, 244, 120, 22, 10) : NouveauLabel("", "IPPON", 816, 244, 120, 22, 10)
        NouveauLabel("", "WAZA-ARI", 210, 244, 120, 22, 10) : NouveauLabel("", "WAZA-ARI", 686, 244, 120, 22, 10)
        NouveauLabel("", "SHIDO", 340, 244, 90, 22, 10) : NouveauLabel("", "SHIDO", 586, 244, 90, 22, 10)
        LabChronoImmobRED = NouveauLabel("LabChronoImmobRED", "00", 80, 290, 120, 60, 30) : LabChronoImmobBLUE = NouveauLabel("LabChronoImmobBLUE", "00", 816, 290, 120, 60, 30)
        NouveauLabel("", "OSAEKOMI", 80, 352, 120, 22, 10) : NouveauLabel("", "OSAEKOMI", 816, 352, 120, 22, 10)
        LabChronoMedRED = NouveauLabel("LabChronoMedRED", "", 210, 290, 120, 60, 24) : LabChronoMedBLUE = NouveauLabel("LabChronoMedBLUE", "", 686, 290, 120, 60, 24)
        LabHansokuRED = NouveauLabel("LabHansokuRED", "H", 80, 390, 60, 36, 16) : LabHansokuBLUE = NouveauLabel("LabHansokuBLUE", "H", 876, 390, 60, 36, 16)
        LabForfaitRED = NouveauLabel("LabForfaitRED", "F", 150, 390, 60, 36, 16) : LabForfaitBLUE = NouveauLabel("LabForfaitBLUE", "F", 806, 390, 60, 36, 16)
        LabDécRED = NouveauLabel("LabDécRED", "D", 220, 390, 60, 36, 16) : LabDécBLUE = NouveauLabel("LabDécBLUE", "D", 736, 390, 60, 36, 16)
        LabChronoMAIN = NouveauLabel("LabChronoMAIN", "", 378, 450, 260, 100, 60) : LabChronoMAIN.BackColor = Color.Black : LabChronoMAIN.ForeColor = SystemColors.Control
        LabGoldenScore = NouveauLabel("LabGoldenScore", "", 378, 552, 260, 30, 12) : LabGoldenScore.BackColor = Color.Gold : LabGoldenScore.Visible = False
        LabResult = NouveauLabel("LabResult", "0000 / 0000", 378, 590, 260, 34, 16) : LabResult.BackColor = Color.White
        LabBannièreWinner = NouveauLabel("LabBannièreWinner", "", 108, 280, 800, 80, 32) : LabBannièreWinner.Visible = False
        PictFLAG = New PictureBox : PictFLAG.SetBounds(648, 450, 60, 60) : PictFLAG.BackColor = Color.Green
        PictureBoxChrono = New PictureBox : PictureBoxChrono.SetBounds(308, 450, 60, 60) : PictureBoxChrono.BackColor = Color.Silver
        Me.Controls.Add(PictFLAG) : Me.Controls.Add(PictureBoxChrono)
        LabClear = NouveauLabel("LabClear", "", 8, 650, 150, 40, 12) : LabClear.BackColor = Color.Silver
        LabAide = NouveauLabel("LabAide", "?", 168, 650, 40, 40, 12) : LabAide.BackColor = Color.Silver
        LabAnnule = NouveauLabel("LabAnnule", "", 700, 650, 150, 40, 12) : LabAnnule.BackColor = Color.Silver
        LabQuit = NouveauLabel("LabQuit", "", 858, 650, 150, 40, 12) : LabQuit.BackColor = Color.Silver
        TimerMain = New Timer(components) : TimerMain.Interval = 1000
        TimerImmob = New Timer(components) : TimerImmob.Interval = 1000
        TimerMédic = New Timer(components) : TimerMédic.Interval = 1000
        LabBannièreWinner.BringToFront()
        Me.ResumeLayout(False)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

#Region "Ouverture et fermeture"

    Private Sub FormMatchJUDO1024_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sized to the screen as the other scoreboards are.
        AjusteAffichage(Me)
        ' Options not set yet in this session are read as the Judo options saved them.
        If JudoTempsCombat <= 0 Then JudoTempsCombat = OptionJudo("JudoTpsCombat", 180)
        If JudoTempsImmobIP <= 0 Then JudoTempsImmobIP = OptionJudo("JudoTpsImmobIP", 20)
        If JudoTempsImmobWA <= 0 Then JudoTempsImmobWA = OptionJudo("JudoTpsImmobWA", 10)
        ' IJF rules: white against blue judogi; otherwise the red belt.
        If boolJudoRegleINT Or JudogiBleu Then CoulRED = Color.Black : CoulBLUE = Color.RoyalBlue
        LabNameRed.BackColor = Color.White : LabNameRed.ForeColor = CoulRED
        LabNameBlue.BackColor = CoulBLUE : LabNameBlue.ForeColor = Color.White
        If CoulRED = Color.Red Then LabNameRed.BackColor = Color.Red : LabNameRed.ForeColor = Color.White
        chSAVEnomCompletRED = NomduRouge : chSAVEnomCompletBLUE = NomDuBlanc
        LabNameRed.Text = Mid(NomduRouge, 1, 37)
        LabNameBlue.Text = Mid(NomDuBlanc, 1, 37)
        MetDrapeau(LabNameRed.Text, PicturePaysRouge)
        MetDrapeau(LabNameBlue.Text, PicturePaysBlanc)
        LabNomCat.Text = NomCat
        LabelNoMatch.Text = NumMatch
        If Trim(AfficheFinale) <> "" Then LabFinale.Text = AfficheFinale : LabFinale.Visible = True
        LabClear.Text = TabLangCur(143)
        LabQuit.Text = "OK ->" & TabLangCur(144)
        LabAnnule.Text = TabLangCur(10)
        LabGoldenScore.Text = TabLangCur(341)
        MestoolTip.SetToolTip(LabChronoMAIN, TabLangCur(154))
        MestoolTip.SetToolTip(LabChronoImmobRED, TabLangCur(152))
        MestoolTip.SetToolTip(LabChronoImmobBLUE, TabLangCur(153))
        MestoolTip.SetToolTip(LabChronoMedRED, TabLangCur(155))
        MestoolTip.SetToolTip(LabChronoMedBLUE, TabLangCur(156))
        MestoolTip.SetToolTip(PictFLAG, TabLangCur(150))
        MestoolTip.SetToolTip(PictureBoxChrono, TabLangCur(317))
        MestoolTip.SetToolTip(LabHansokuRED, TabLangCur(147)) : MestoolTip.SetToolTip(LabHansokuBLUE, TabLangCur(147))
        MestoolTip.SetToolTip(LabForfaitRED, TabLangCur(146)) : MestoolTip.SetToolTip(LabForfaitBLUE, TabLangCur(146))
        MestoolTip.SetToolTip(LabDécRED, TabLangCur(148)) : MestoolTip.SetToolTip(LabDécBLUE, TabLangCur(148))
        MestoolTip.SetToolTip(LabAide, TabLangCur(342))
        RemetAZéro()
        ' A bout already played comes back as it was saved, unless only the match sheet is wanted.
        If Not FdeMatchSimple Then RemetMatchSauvé(SlotDuMatch())
    End Sub

    Private Function OptionJudo(ByVal Nom As String, ByVal ParDéfaut As Integer) As Integer
        Dim v As Object = My.Computer.Registry.GetValue(MonRegistre, Nom, CStr(ParDéfaut))
        If v Is Nothing OrElse Val(v) <= 0 Then Return ParDéfaut
        Return CInt(Val(v))
    End Function

    Private Sub MetDrapeau(ByVal Nom As String, ByVal Pict As PictureBox)
        Dim T() As String = Split(Nom, "-")
        Pict.Visible = False
        If UBound(T) > 0 Then
            codP = T(1)
            Pict.Image = imgFlag(codP)
            Pict.Visible = (Pict.Image.Width <> 100)
        End If
    End Sub

    Private Function SlotDuMatch() As Integer
        If TypTabDePoules Then Return 1601
        Return 1600 + CInt(Val(NumMatch))
    End Function

    ''' <summary>
    ''' Points of a side as the sheets read them: ippon, waza-ari, yuko (none in these rules) and
    ''' shido digits, then the mark of a penalty or forfeit ("0103" = one waza-ari, three shido).
    ''' </summary>
    Friend Function PointsIWYS(ByVal Côté As Integer) As String
        Return CStr(Math.Min(Ippons(Côté), 9)) & CStr(Math.Min(WazaAris(Côté), 9)) & "0" & CStr(Math.Min(Shidos(Côté), 9)) & FinPar(Côté)
    End Function

    ''' <summary>
    ''' The winner by the rules this board holds: a side that lost by penalty or forfeit loses,
    ''' then ippon, then waza-ari, then the referees' decision; -1 when level (golden score, or
    ''' hikiwake if the bout is closed so).
    ''' </summary>
    Friend Function Vainqueur() As Integer
        If FinPar(Rouge) <> "" And FinPar(Bleu) = "" Then Return Bleu
        If FinPar(Bleu) <> "" And FinPar(Rouge) = "" Then Return Rouge
        If FinPar(Rouge) <> "" And FinPar(Bleu) <> "" Then Return -1
        If Ippons(Rouge) <> Ippons(Bleu) Then Return If(Ippons(Rouge) > Ippons(Bleu), Rouge, Bleu)
        If WazaAris(Rouge) <> WazaAris(Bleu) Then Return If(WazaAris(Rouge) > WazaAris(Bleu), Rouge, Bleu)
        Return Décision
    End Function

    Friend Function TexteRésultat() As String
        If Vainqueur() = Bleu Then Return PointsIWYS(Bleu) & " / " & PointsIWYS(Rouge)
        Return PointsIWYS(Rouge) & " / " & PointsIWYS(Bleu)
    End Function

    Private Sub FormMatchJUDO1024_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TimerMain.Enabled = False : TimerImmob.Enabled = False : TimerMédic.Enabled = False
        AfficheFinale = ""
        If MatchAnnulé Then Exit Sub
        Select Case Vainqueur()
            Case Rouge
                NomDuVainqueur = chSAVEnomCompletRED : NomDuPerdant = chSAVEnomCompletBLUE
            Case Bleu
                NomDuVainqueur = chSAVEnomCompletBLUE : NomDuPerdant = chSAVEnomCompletRED
            Case Else
                NomDuVainqueur = "Hikiwake" : NomDuPerdant = "Hikiwake"
        End Select
        LabResult.Text = TexteRésultat()
        PointsDuVainqueur = ScoreGauche(LabResult.Text)
        PointsDuPerdant = ScoreDroite(LabResult.Text)
        gTab(SlotDuMatch()) = TicketDuMatch()
    End Sub

    ''' <summary>
    ''' The bout as it is kept: "Judo$" then red's and blue's ippon, waza-ari, shido and end mark,
    ''' the decision, the clock and the result, separated by "$".
    ''' </summary>
    Friend Function TicketDuMatch() As String
        Return "Judo$" & Ippons(Rouge) & "$" & WazaAris(Rouge) & "$" & Shidos(Rouge) & "$" & FinPar(Rouge) & "$" &
            Ippons(Bleu) & "$" & WazaAris(Bleu) & "$" & Shidos(Bleu) & "$" & FinPar(Bleu) & "$" &
            Décision & "$" & LabChronoMAIN.Text & "$" & TexteRésultat()
    End Function

    Friend Sub RemetMatchSauvé(ByVal Slot As Integer)
        Dim T() As String = Split(gTab(Slot), "$")
        If UBound(T) < 11 OrElse T(0) <> "Judo" Then Exit Sub
        Ippons(Rouge) = Val(T(1)) : WazaAris(Rouge) = Val(T(2)) : Shidos(Rouge) = Val(T(3)) : FinPar(Rouge) = T(4)
        Ippons(Bleu) = Val(T(5)) : WazaAris(Bleu) = Val(T(6)) : Shidos(Bleu) = Val(T(7)) : FinPar(Bleu) = T(8)
        Décision = Val(T(9))
        LabChronoMAIN.Text = T(10)
        Affiche()
    End Sub

#End Region

#Region "Marque"

    Private Function Côté(ByVal sender As Object) As Integer
        If CStr(sender.Name).EndsWith("BLUE") Then Return Bleu
        Return Rouge
    End Function

    Private Sub LabIppon_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabIpponRED.MouseDown, LabIpponBLUE.MouseDown
        Marque(Côté(sender), "I", e.Button = MouseButtons.Left)
    End Sub

    Private Sub LabWazaAri_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabWazaAriRED.MouseDown, LabWazaAriBLUE.MouseDown
        Marque(Côté(sender), "W", e.Button = MouseButtons.Left)
    End Sub

    Private Sub LabShido_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabShidoRED.MouseDown, LabShidoBLUE.MouseDown
        Marque(Côté(sender), "S", e.Button = MouseButtons.Left)
    End Sub

    Private Sub LabHansoku_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabHansokuRED.MouseDown, LabHansokuBLUE.MouseDown
        Marque(Côté(sender), "X", e.Button = MouseButtons.Left)
    End Sub

    Private Sub LabForfait_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabForfaitRED.MouseDown, LabForfaitBLUE.MouseDown
        Marque(Côté(sender), "F", e.Button = MouseButtons.Left)
    End Sub

    Private Sub LabDéc_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabDécRED.MouseDown, LabDécBLUE.MouseDown
        Marque(Côté(sender), "D", e.Button = MouseButtons.Left)
    End Sub

    ''' <summary>
    ''' Adds (or, with Ajoute False, takes away) one mark of a side: "I" ippon, "W" waza-ari,
    ''' "S" shido, "X" direct hansoku-make, "F" forfeit, "D" referees' decision. A mark that decides
    ''' the bout stops the clocks and shows the winner.
    ''' </summary>
    Friend Sub Marque(ByVal Cté As Integer, ByVal Quoi As String, ByVal Ajoute As Boolean)
        Dim Pas As Integer = If(Ajoute, 1, -1)
        Select Case Quoi
            Case "I"
                Ippons(Cté) = Math.Max(0, Math.Min(1, Ippons(Cté) + Pas))
            Case "W"
                WazaAris(Cté) = Math.Max(0, WazaAris(Cté) + Pas)
                ' Waza-ari-awasete-ippon: the second waza-ari is an ippon.
                If ModeAwasete2018 And WazaAris(Cté) >= 2 And Ippons(Cté) = 0 Then Ippons(Cté) = 1
                If ModeAwasete2018 And WazaAris(Cté) < 2 And Ajoute = False And Ippons(Cté) = 1 Then Ippons(Cté) = 0
            Case "S"
                Shidos(Cté) = Math.Max(0, Math.Min(3, Shidos(Cté) + Pas))
                ' The third shido is hansoku-make: the other side wins.
                If Shidos(Cté) = 3 Then FinPar(Cté) = "H" Else If FinPar(Cté) = "H" Then FinPar(Cté) = ""
            Case "X", "F"
                If Ajoute Then FinPar(Cté) = Quoi Else If FinPar(Cté) = Quoi Then FinPar(Cté) = ""
            Case "D"
                If Ajoute Then Décision = Cté Else If Décision = Cté Then Décision = -1
        End Select
        chTicketTestRetB &= str_Temps_Ecoulé() & If(Cté = Rouge, Quoi, LCase(Quoi))
        Affiche()
        If Ajoute AndAlso BoutFini() Then
            StoppeChronoMain()
            If ImmobEnCours >= 0 Then StoppeImmob()
            ' A decided bout goes to no golden score: its label goes with the winner shown.
            LabGoldenScore.Visible = False
            ShowVainqueur()
        ElseIf LabBannièreWinner.Visible Or LabGoldenScore.Visible Then
            ' A mark changed once the winner or the golden score shows: both follow the score.
            LabBannièreWinner.Visible = False : LabGoldenScore.Visible = False
            If BoutFini() Then ShowVainqueur()
            If chMSStoSSint(LabChronoMAIN.Text) = 0 And Not GoldenScore And Not BoutFini() Then FinDuTemps()
        End If
    End Sub

    ''' <summary>
    ''' The bout is over with an ippon, a penalty or forfeit, a decision, or any score that
    ''' separates the sides in the golden score.
    ''' </summary>
    Friend Function BoutFini() As Boolean
        If Ippons(Rouge) + Ippons(Bleu) > 0 Then Return True
        If FinPar(Rouge) <> "" Or FinPar(Bleu) <> "" Or Décision >= 0 Then Return True
        Return GoldenScore AndAlso Vainqueur() >= 0
    End Function

    Private Sub Affiche()
        LabIpponRED.Text = Ippons(Rouge) : LabIpponBLUE.Text = Ippons(Bleu)
        LabWazaAriRED.Text = WazaAris(Rouge) : LabWazaAriBLUE.Text = WazaAris(Bleu)
        LabShidoRED.Text = Shidos(Rouge) : LabShidoBLUE.Text = Shidos(Bleu)
        LabShidoRED.BackColor = If(FinPar(Rouge) = "H", Color.Red, If(Shidos(Rouge) > 0, Color.Gold, Color.Black))
        LabShidoBLUE.BackColor = If(FinPar(Bleu) = "H", Color.Red, If(Shidos(Bleu) > 0, Color.Gold, Color.Black))
        LabHansokuRED.BackColor = If(FinPar(Rouge) = "X", Color.Red, SystemColors.Control)
        LabHansokuBLUE.BackColor = If(FinPar(Bleu) = "X", Color.Red, SystemColors.Control)
        LabForfaitRED.BackColor = If(FinPar(Rouge) = "F", Color.Red, SystemColors.Control)
        LabForfaitBLUE.BackColor = If(FinPar(Bleu) = "F", Color.Red, SystemColors.Control)
        LabDécRED.BackColor = If(Décision = Rouge, Color.Yellow, SystemColors.Control)
        LabDécBLUE.BackColor = If(Décision = Bleu, Color.Yellow, SystemColors.Control)
        LabResult.Text = TexteRésultat()
    End Sub

    Friend Sub ShowVainqueur()
        LabBannièreWinner.BackColor = Color.Yellow
        Select Case Vainqueur()
            Case Rouge
                LabBannièreWinner.ForeColor = CoulRED
                LabBannièreWinner.Text = TabLangCur(56) & " " & If(CoulRED = Color.Red, TabLangCur(162), TabLangCur(126))
            Case Bleu
                LabBannièreWinner.ForeColor = CoulBLUE
                LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(163)
            Case Else
                LabBannièreWinner.ForeColor = Color.Black
                LabBannièreWinner.Text = TabLangCur(165)
        End Select
        LabBannièreWinner.Visible = True
        LabBannièreWinner.BringToFront()
    End Sub

    Private Sub PictFLAG_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictFLAG.MouseDown
        If e.Button = MouseButtons.Left Then ShowVainqueur() Else LabBannièreWinner.Visible = False
    End Sub

    Private Sub LabBannièreWinner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabBannièreWinner.Click
        LabBannièreWinner.Visible = False
    End Sub

    Friend Sub RemetAZéro()
        For c As Integer = 0 To 1
            Ippons(c) = 0 : WazaAris(c) = 0 : Shidos(c) = 0 : FinPar(c) = ""
        Next
        Décision = -1
        GoldenScore = False
        LabGoldenScore.Visible = False
        chTicketTestRetB = ""
        StoppeChronoMain()
        LabChronoMAIN.Text = intSStoMSSch(JudoTempsCombat)
        LabChronoMAIN.BackColor = Color.Black
        StoppeImmob() : LabChronoImmobRED.Text = "00" : LabChronoImmobBLUE.Text = "00"
        TimerMédic.Enabled = False : MédicEnCours = -1
        LabChronoMedRED.Text = intSStoMSSch(TempsMédicalJudo()) : LabChronoMedBLUE.Text = LabChronoMedRED.Text
        LabBannièreWinner.Visible = False
        Affiche()
    End Sub

    Private Sub LabClear_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabClear.MouseDown
        Dim Dlg As New DialogTaz
        If Dlg.ShowDialog() = DialogResult.OK Then RemetAZéro()
        Dlg.Dispose()
    End Sub

    Private Sub LabQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabQuit.Click
        Me.Close()
    End Sub

    Private Sub LabAnnule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAnnule.Click
        ' The flag is set before Close so the sheet writes nothing.
        MatchAnnulé = True
        Me.Close()
    End Sub

    Private Sub LabAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAide.Click
        MsgBox(TabLangCur(343) & vbCr & vbCr & TabLangCur(342))
    End Sub

#End Region

#Region "Chronos"

    ''' <summary>
    ''' Elapsed bout time "m:ss" for the ticket (golden score time counts on from the bout time).
    ''' </summary>
    Private Function str_Temps_Ecoulé() As String
        If GoldenScore Then Return intSStoMSSch(JudoTempsCombat + chMSStoSSint(LabChronoMAIN.Text))
        Return intSStoMSSch(JudoTempsCombat - chMSStoSSint(LabChronoMAIN.Text))
    End Function

    Private Function TempsMédicalJudo() As Integer
        ' Judo has no medical time of its own in the options: the Fighting one is used.
        If FightTempsMédical > 0 Then Return FightTempsMédical
        Return 120
    End Function

    Friend Sub BasculeChronoMain()
        If TimerMain.Enabled Then
            StoppeChronoMain()
        ElseIf GoldenScore Or chMSStoSSint(LabChronoMAIN.Text) > 0 Then
            LabBannièreWinner.Visible = False
            TimerMain.Enabled = True
            LabChronoMAIN.ForeColor = Color.Yellow
        End If
    End Sub

    Private Sub StoppeChronoMain()
        TimerMain.Enabled = False
        LabChronoMAIN.ForeColor = SystemColors.Control
    End Sub

    Private Sub LabChronoMAIN_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMAIN.MouseDown
        If e.Button = MouseButtons.Left Then
            BasculeChronoMain()
        Else
            StoppeChronoMain()
            GoldenScore = False : LabGoldenScore.Visible = False
            LabChronoMAIN.Text = intSStoMSSch(JudoTempsCombat)
            LabChronoMAIN.BackColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The bout clock counts down; in the golden score it counts up. At the end of time (and of
    ''' any hold-down still running) the sound plays; level scores open the golden score.
    ''' </summary>
    Friend Sub TimerMain_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMain.Tick
        Dim s As Integer = chMSStoSSint(LabChronoMAIN.Text)
        If GoldenScore Then
            LabChronoMAIN.Text = intSStoMSSch(s + 1)
            Exit Sub
        End If
        s -= 1
        LabChronoMAIN.Text = intSStoMSSch(s)
        If s > 0 Then Exit Sub
        StoppeChronoMain()
        LabChronoMAIN.BackColor = Color.Yellow : LabChronoMAIN.ForeColor = Color.Red
        Me.Refresh()
        SonFinTemps()
        ' A hold-down that runs past the end of time goes on and is settled when it ends.
        If ImmobEnCours < 0 Then FinDuTemps()
    End Sub

    Private Sub FinDuTemps()
        If Vainqueur() >= 0 Then
            ShowVainqueur()
        Else
            LabGoldenScore.Visible = True
            LabGoldenScore.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' The golden score clock starts from 0:00 and counts up.
    ''' </summary>
    Friend Sub DébuteGoldenScore()
        GoldenScore = True
        LabGoldenScore.Visible = False
        LabChronoMAIN.BackColor = Color.Gold
        LabChronoMAIN.Text = intSStoMSSch(0)
        chTicketTestRetB &= str_Temps_Ecoulé() & "G"
        TimerMain.Enabled = True
        LabChronoMAIN.ForeColor = Color.Black
    End Sub

    Private Sub LabGoldenScore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabGoldenScore.Click
        DébuteGoldenScore()
    End Sub

    Private Sub LabChronoImmob_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoImmobRED.MouseDown, LabChronoImmobBLUE.MouseDown
        If e.Button = MouseButtons.Left Then
            BasculeImmob(Côté(sender))
        Else
            StoppeImmob()
            LabChronoImmobRED.Text = "00" : LabChronoImmobBLUE.Text = "00"
        End If
    End Sub

    ''' <summary>
    ''' Osaekomi: starts the hold-down for a side (toketa when it runs already).
    ''' </summary>
    Friend Sub BasculeImmob(ByVal Cté As Integer)
        If ImmobEnCours = Cté Then
            StoppeImmob()
            If chMSStoSSint(LabChronoMAIN.Text) = 0 And Not GoldenScore And Not BoutFini() Then FinDuTemps()
            Exit Sub
        End If
        ' A decided bout takes no new hold-down.
        If BoutFini() Then Exit Sub
        StoppeImmob()
        ImmobEnCours = Cté
        ImmobSecondes = 0
        ImmobWAdonné = False
        LabImmob(Cté).Text = intToIMMOBch(0)
        LabImmob(Cté).BackColor = Color.Yellow : LabImmob(Cté).ForeColor = Color.Black
        TimerImmob.Enabled = True
    End Sub

    Private Function LabImmob(ByVal Cté As Integer) As Label
        If Cté = Bleu Then Return LabChronoImmobBLUE
        Return LabChronoImmobRED
    End Function

    Private Sub StoppeImmob()
        TimerImmob.Enabled = False
        For Each L As Label In New Label() {LabChronoImmobRED, LabChronoImmobBLUE}
            L.BackColor = Color.Black : L.ForeColor = Color.White
        Next
        ImmobEnCours = -1
    End Sub

    ''' <summary>
    ''' One second of hold-down: at JudoTempsImmobWA seconds the holder scores waza-ari, at
    ''' JudoTempsImmobIP seconds ippon (in place of that waza-ari) and the hold-down ends.
    ''' </summary>
    Friend Sub TimerImmob_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerImmob.Tick
        If ImmobEnCours < 0 Then Exit Sub
        Dim Cté As Integer = ImmobEnCours
        ImmobSecondes += 1
        LabImmob(Cté).Text = intToIMMOBch(ImmobSecondes)
        If ImmobSecondes >= JudoTempsImmobIP Then
            If ImmobWAdonné Then WazaAris(Cté) -= 1
            StoppeImmob()
            SonFinImmob()
            Marque(Cté, "I", True)
        ElseIf ImmobSecondes = JudoTempsImmobWA And Not ImmobWAdonné Then
            ImmobWAdonné = True
            Marque(Cté, "W", True)
        End If
    End Sub

    Private Sub LabChronoMed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabChronoMedRED.MouseDown, LabChronoMedBLUE.MouseDown
        Dim Cté As Integer = Côté(sender)
        Dim L As Label = CType(sender, Label)
        If e.Button = MouseButtons.Right Then
            If MédicEnCours = Cté Then TimerMédic.Enabled = False : MédicEnCours = -1
            L.Text = intSStoMSSch(TempsMédicalJudo()) : L.BackColor = SystemColors.Control
        ElseIf MédicEnCours = Cté Then
            TimerMédic.Enabled = False : MédicEnCours = -1 : L.BackColor = SystemColors.Control
        Else
            If MédicEnCours >= 0 Then LabMédic(MédicEnCours).BackColor = SystemColors.Control
            MédicEnCours = Cté : L.BackColor = Color.Yellow : TimerMédic.Enabled = True
        End If
    End Sub

    Private Function LabMédic(ByVal Cté As Integer) As Label
        If Cté = Bleu Then Return LabChronoMedBLUE
        Return LabChronoMedRED
    End Function

    Friend Sub TimerMédic_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMédic.Tick
        If MédicEnCours < 0 Then Exit Sub
        Dim L As Label = LabMédic(MédicEnCours)
        Dim s As Integer = chMSStoSSint(L.Text) - 1
        L.Text = intSStoMSSch(s)
        If s <= 0 Then
            TimerMédic.Enabled = False : MédicEnCours = -1
            L.Text = "TIME" : L.BackColor = Color.Red
            SonFinTemps()
        End If
    End Sub

    Private Sub PictureBoxChrono_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxChrono.Click
        Dim Minuterie As New FormMinuterie
        Minuterie.ShowDialog()
        Minuterie.Dispose()
    End Sub

#End Region

End Class
