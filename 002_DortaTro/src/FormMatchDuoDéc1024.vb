''' <summary>
''' Duo scoreboard: each couple (NomduRouge, NomDuBlanc) shows intDuoNBdeSéries series, and each
''' of the intDuoNBJuges judges gives each series a mark out of 10, by half points. A mark goes into
''' the current cell from the keys (9 then 5 for 9.5, + for 10) or from the mini table (left click
''' whole, right click half point); clicking a mark in the big sheet selects it for a change, then
''' the entry returns to the next empty cell. A series totals its marks, less the highest and
''' lowest when the options remove the extreme marks; the couple with the higher total wins. On
''' closing, the winner, both totals and the marks (slot 1600 + NumMatch, 1601 in pools) go back
''' to the sheet.
''' </summary>
Public Class FormMatchDuoDéc1024
    Inherits System.Windows.Forms.Form

    Friend Const Rouge As Integer = 0, Bleu As Integer = 1
    Friend NbJuges As Integer
    Friend NbSéries As Integer
    'notes(ligne, juge) : lignes 0 à 3 rouge, 4 à 7 bleu ; -1 = pas encore de note
    Friend Notes(7, 6) As Double
    Friend LigneCour As Integer, JugeCour As Integer
    Private EntierEnAttente As Boolean           'un chiffre vient d'être tapé dans la case courante

    Friend WithEvents LabNomCat, LabelNoMatch, LabFinale, LabNameRed, LabNameBlue, LabTotalRED, LabTotalBLUE As Label
    Friend WithEvents LabResult, LabBannièreWinner, LabEffaceTout, LabAide, LabQuit, LabAnnule As Label
    Friend WithEvents PictFLAG, PictureBoxChrono As PictureBox
    Private LabNotes(7, 6) As Label
    Private LabTotaux(7) As Label
    Private LabMini(10) As Label
    Private components As System.ComponentModel.IContainer
    Private chSAVEnomCompletRED, chSAVEnomCompletBLUE As String
    Private MestoolTip As New ToolTip()

    Public Sub New()
        NbJuges = intDuoNBJuges
        If NbJuges < 3 Or NbJuges > 7 Then NbJuges = 5
        NbSéries = intDuoNBdeSéries
        If NbSéries < 1 Or NbSéries > 4 Then NbSéries = 4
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
        L.BackColor = Color.White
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
        Me.Text = "Duo"
        LabNomCat = NouveauLabel("LabNomCat", "", 212, 8, 592, 36, 18)
        LabelNoMatch = NouveauLabel("LabelNoMatch", "", 8, 8, 60, 36, 18)
        LabFinale = NouveauLabel("LabFinale", "", 212, 48, 592, 30, 14) : LabFinale.Visible = False
        ' Red stands on the central referee's right (the right of the screen) when the options say so.
        Dim xR As Integer = If(boolDuoRougeADroiteArbitreCentral, 516, 8)
        Dim xB As Integer = If(boolDuoRougeADroiteArbitreCentral, 8, 516)
        LabNameRed = NouveauLabel("LabNameRed", "", xR, 90, 492, 44, 16) : LabNameRed.BackColor = Color.Red : LabNameRed.ForeColor = Color.White
        LabNameBlue = NouveauLabel("LabNameBlue", "", xB, 90, 492, 44, 16) : LabNameBlue.BackColor = Color.RoyalBlue : LabNameBlue.ForeColor = Color.White
        For ligne As Integer = 0 To 7
            Dim x0 As Integer = If(ligne < 4, xR, xB)
            Dim y As Integer = 140 + (ligne Mod 4) * 48
            Dim Visible As Boolean = (ligne Mod 4) < NbSéries
            NouveauLabel("", TabLangCur(176) & " " & (ligne Mod 4) + 1, x0, y, 80, 44, 9).Visible = Visible
            For j As Integer = 0 To 6
                LabNotes(ligne, j) = NouveauLabel("LabNote" & ligne & j, "", x0 + 84 + j * 46, y, 44, 44, 12)
                LabNotes(ligne, j).Visible = Visible And j < NbJuges
                AddHandler LabNotes(ligne, j).MouseDown, AddressOf LabNote_MouseDown
            Next
            LabTotaux(ligne) = NouveauLabel("LabTotalLigne" & (101 + ligne), "", x0 + 410, y, 82, 44, 12)
            LabTotaux(ligne).Visible = Visible
        Next
        LabTotalRED = NouveauLabel("LabTotalRED", "0", xR + 330, 336, 162, 50, 24)
        LabTotalBLUE = NouveauLabel("LabTotalBLUE", "0", xB + 330, 336, 162, 50, 24)
        For v As Integer = 0 To 10
            LabMini(v) = NouveauLabel("LabMini" & v, CStr(v), 178 + v * 60, 420, 56, 50, 18)
            LabMini(v).BackColor = Color.LightYellow
            AddHandler LabMini(v).MouseDown, AddressOf LabMini_MouseDown
        Next
        LabResult = NouveauLabel("LabResult", "0 / 0", 378, 500, 260, 40, 16)
        LabBannièreWinner = NouveauLabel("LabBannièreWinner", "", 108, 240, 800, 80, 28) : LabBannièreWinner.Visible = False
        PictFLAG = New PictureBox : PictFLAG.Name = "PictFLAG" : PictFLAG.SetBounds(648, 490, 60, 60) : PictFLAG.BackColor = Color.Green
        PictureBoxChrono = New PictureBox : PictureBoxChrono.Name = "PictureBoxChrono" : PictureBoxChrono.SetBounds(308, 490, 60, 60) : PictureBoxChrono.BackColor = Color.Silver
        Me.Controls.Add(PictFLAG) : Me.Controls.Add(PictureBoxChrono)
        LabEffaceTout = NouveauLabel("LabEffaceTout", "", 8, 650, 150, 40, 12) : LabEffaceTout.BackColor = Color.Silver
        LabAide = NouveauLabel("LabAide", "?", 168, 650, 40, 40, 12) : LabAide.BackColor = Color.Silver
        LabAnnule = NouveauLabel("LabAnnule", "", 700, 650, 150, 40, 12) : LabAnnule.BackColor = Color.Silver
        LabQuit = NouveauLabel("LabQuit", "", 858, 650, 150, 40, 12) : LabQuit.BackColor = Color.Silver
        LabBannièreWinner.BringToFront()
        Me.ResumeLayout(False)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

#Region "Ouverture et fermeture"

    Private Sub FormMatchDuoDéc1024_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AjusteAffichage(Me)
        chSAVEnomCompletRED = NomduRouge : chSAVEnomCompletBLUE = NomDuBlanc
        LabNameRed.Text = Mid(NomduRouge, 1, 37)
        LabNameBlue.Text = Mid(NomDuBlanc, 1, 37)
        LabNomCat.Text = NomCat
        LabelNoMatch.Text = NumMatch
        If Trim(AfficheFinale) <> "" Then LabFinale.Text = AfficheFinale : LabFinale.Visible = True
        LabEffaceTout.Text = TabLangCur(339)
        LabQuit.Text = "OK ->" & TabLangCur(144)
        LabAnnule.Text = TabLangCur(10)
        For v As Integer = 0 To 10
            MestoolTip.SetToolTip(LabMini(v), TabLangCur(340))
        Next
        MestoolTip.SetToolTip(PictFLAG, TabLangCur(150))
        MestoolTip.SetToolTip(PictureBoxChrono, TabLangCur(317))
        MestoolTip.SetToolTip(LabAide, TabLangCur(338))
        EffaceNotes()
        If Not FdeMatchSimple Then RemetNotesSauvées(SlotDuMatch())
    End Sub

    Private Function SlotDuMatch() As Integer
        If TypTabDePoules Then Return 1601
        Return 1600 + CInt(Val(NumMatch))
    End Function

    Private Sub FormMatchDuoDéc1024_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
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
        PointsDuVainqueur = ScoreGauche(TexteRésultat())
        PointsDuPerdant = ScoreDroite(TexteRésultat())
        gTab(SlotDuMatch()) = TicketDuMatch()
    End Sub

    ''' <summary>
    ''' The marks as they are kept: "Duo$", then the eight lines separated by "|", each holding the
    ''' judges' marks separated by ";" (empty for none), then "$" and the result.
    ''' </summary>
    Friend Function TicketDuMatch() As String
        Dim Lignes(7) As String
        For l As Integer = 0 To 7
            Dim N(6) As String
            For j As Integer = 0 To 6
                N(j) = If(Notes(l, j) < 0, "", Notes(l, j).ToString(System.Globalization.CultureInfo.InvariantCulture))
            Next
            Lignes(l) = Join(N, ";")
        Next
        Return "Duo$" & Join(Lignes, "|") & "$" & TexteRésultat()
    End Function

    Friend Sub RemetNotesSauvées(ByVal Slot As Integer)
        Dim T() As String = Split(gTab(Slot), "$")
        If UBound(T) < 2 OrElse T(0) <> "Duo" Then Exit Sub
        Dim Lignes() As String = Split(T(1), "|")
        For l As Integer = 0 To Math.Min(7, UBound(Lignes))
            Dim N() As String = Split(Lignes(l), ";")
            For j As Integer = 0 To Math.Min(6, UBound(N))
                If N(j) <> "" Then Notes(l, j) = Double.Parse(N(j), System.Globalization.CultureInfo.InvariantCulture)
            Next
        Next
        Affiche()
    End Sub

#End Region

#Region "Notes et totaux"

    Friend Sub EffaceNotes()
        For l As Integer = 0 To 7
            For j As Integer = 0 To 6
                Notes(l, j) = -1
            Next
        Next
        EntierEnAttente = False
        LabBannièreWinner.Visible = False
        Affiche()
    End Sub

    ''' <summary>
    ''' A line's total: its marks, less the highest and the lowest when the extreme marks are
    ''' removed (boolDuoNotesExtEnlevées) and at least three marks are in.
    ''' </summary>
    Friend Function TotalLigne(ByVal l As Integer) As Double
        Dim Somme As Double = 0, Mini As Double = 11, Maxi As Double = -1, Nb As Integer = 0
        For j As Integer = 0 To NbJuges - 1
            If Notes(l, j) >= 0 Then
                Somme += Notes(l, j) : Nb += 1
                Mini = Math.Min(Mini, Notes(l, j)) : Maxi = Math.Max(Maxi, Notes(l, j))
            End If
        Next
        If boolDuoNotesExtEnlevées And Nb >= 3 Then Somme -= Mini + Maxi
        Return Somme
    End Function

    Friend Function Total(ByVal Couple As Integer) As Double
        Dim t As Double = 0
        For s As Integer = 0 To NbSéries - 1
            t += TotalLigne(Couple * 4 + s)
        Next
        Return t
    End Function

    ''' <summary>
    ''' Totals as the options show them: whole numbers when chosen (intDuoScoreInt1déc2 = 1), else
    ''' with one decimal.
    ''' </summary>
    Friend Function FormateTotal(ByVal t As Double) As String
        If intDuoScoreInt1déc2 <> 1 Then Return t.ToString("0.0", System.Globalization.CultureInfo.InvariantCulture)
        Return t.ToString("0", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The couple with the higher total; -1 on equal totals.
    ''' </summary>
    Friend Function Vainqueur() As Integer
        If Total(Rouge) > Total(Bleu) Then Return Rouge
        If Total(Bleu) > Total(Rouge) Then Return Bleu
        Return -1
    End Function

    Friend Function TexteRésultat() As String
        If Vainqueur() = Bleu Then Return FormateTotal(Total(Bleu)) & " / " & FormateTotal(Total(Rouge))
        Return FormateTotal(Total(Rouge)) & " / " & FormateTotal(Total(Bleu))
    End Function

    Private Sub Affiche()
        For l As Integer = 0 To 7
            For j As Integer = 0 To 6
                LabNotes(l, j).Text = If(Notes(l, j) < 0, "", Notes(l, j).ToString("0.#", System.Globalization.CultureInfo.InvariantCulture))
                LabNotes(l, j).BackColor = If(l = LigneCour And j = JugeCour, Color.Yellow, Color.White)
            Next
            LabTotaux(l).Text = FormateTotal(TotalLigne(l))
        Next
        LabTotalRED.Text = FormateTotal(Total(Rouge))
        LabTotalBLUE.Text = FormateTotal(Total(Bleu))
        LabResult.Text = TexteRésultat()
    End Sub

    ''' <summary>
    ''' The current cell goes back to the first line and judge still without a mark.
    ''' </summary>
    Private Sub RetourPremièreCaseVide()
        For l As Integer = 0 To 7
            If l Mod 4 < NbSéries Then
                For j As Integer = 0 To NbJuges - 1
                    If Notes(l, j) < 0 Then LigneCour = l : JugeCour = j : Exit Sub
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts a mark (0 to 10) into the current cell and, unless Attendre is set, goes back to the
    ''' first empty cell. A half point above 10, or in whole-number display (intDuoScoreInt1déc2 = 1),
    ''' is refused.
    ''' </summary>
    Friend Sub MetNote(ByVal Valeur As Double, Optional ByVal Attendre As Boolean = False)
        If Valeur < 0 Or Valeur > 10 Then Exit Sub
        If intDuoScoreInt1déc2 = 1 And Valeur <> Math.Floor(Valeur) Then Exit Sub
        Notes(LigneCour, JugeCour) = Valeur
        EntierEnAttente = Attendre
        If Not Attendre Then RetourPremièreCaseVide()
        LabBannièreWinner.Visible = False
        Affiche()
    End Sub

    Private Sub LabMini_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim v As Integer = CInt(CType(sender, Label).Text)
        ' A mark typed just before (waiting for its half point) stays: the click fills the next cell.
        If EntierEnAttente Then RetourPremièreCaseVide()
        If e.Button = MouseButtons.Right And v < 10 Then MetNote(v + 0.5) Else MetNote(v)
    End Sub

    Private Sub LabNote_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim Nom As String = CType(sender, Label).Name
        LigneCour = CInt(Mid(Nom, 8, 1)) : JugeCour = CInt(Mid(Nom, 9, 1))
        EntierEnAttente = False
        Affiche()
    End Sub

    ''' <summary>
    ''' Keys: a digit is a whole mark, a 5 right after it makes the half point (9 then 5 = 9.5), +
    ''' gives 10, Enter goes on, Delete empties the cell, Escape closes.
    ''' </summary>
    Private Sub FormMatchDuoDéc1024_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim Chiffre As Integer = -1
        If e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9 Then Chiffre = e.KeyCode - Keys.D0
        If e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9 Then Chiffre = e.KeyCode - Keys.NumPad0
        If Chiffre >= 0 Then
            If EntierEnAttente And Chiffre = 5 And intDuoScoreInt1déc2 <> 1 Then
                MetNote(Notes(LigneCour, JugeCour) + 0.5)
            Else
                If EntierEnAttente Then RetourPremièreCaseVide()
                MetNote(Chiffre, True)
            End If
        ElseIf e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
            If EntierEnAttente Then RetourPremièreCaseVide()
            MetNote(10)
        ElseIf e.KeyCode = Keys.Enter Then
            EntierEnAttente = False : RetourPremièreCaseVide() : Affiche()
        ElseIf e.KeyCode = Keys.Delete Then
            Notes(LigneCour, JugeCour) = -1 : EntierEnAttente = False : Affiche()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        Else
            Exit Sub
        End If
        e.Handled = True
    End Sub

#End Region

#Region "Vainqueur et boutons"

    Friend Sub ShowVainqueur()
        LabBannièreWinner.BackColor = Color.Yellow
        Select Case Vainqueur()
            Case Rouge
                LabBannièreWinner.ForeColor = Color.Red
                LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(162)
            Case Bleu
                LabBannièreWinner.ForeColor = Color.RoyalBlue
                LabBannièreWinner.Text = TabLangCur(56) & " " & TabLangCur(163)
            Case Else
                ' On equal totals the options say which couple starts the deciding series.
                LabBannièreWinner.ForeColor = Color.Black
                LabBannièreWinner.Text = TabLangCur(165) & " - " & TabLangCur(169) & " : " & If(intDuoEgalBcom1Rcom2 = 2, TabLangCur(171), TabLangCur(170))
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

    Private Sub LabEffaceTout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabEffaceTout.Click
        Dim Dlg As New DialogTaz
        If Dlg.ShowDialog() = DialogResult.OK Then EffaceNotes() : RetourPremièreCaseVide() : Affiche()
        Dlg.Dispose()
    End Sub

    Private Sub LabAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAide.Click
        MsgBox(TabLangCur(338))
    End Sub

    Private Sub LabQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabQuit.Click
        Me.Close()
    End Sub

    Private Sub LabAnnule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAnnule.Click
        MatchAnnulé = True
        Me.Close()
    End Sub

    Private Sub PictureBoxChrono_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxChrono.Click
        Dim Minuterie As New FormMinuterie
        Minuterie.ShowDialog()
        Minuterie.Dispose()
    End Sub

#End Region

End Class
