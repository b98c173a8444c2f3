' Drives a newaza match scoreboard form: it loads the fighters, category and any earlier result,
' lays out and colours the score, advantage and clock labels, and turns keys into clock and name
' changes. Load hides the form, applies the colour scheme, resets advantage counters, then reads
' names, flags and saved results before running the layout helpers in a fixed order. The Centrage
' and Colle helpers place one control from the current position of another, so each needs its
' reference controls settled first. WinIs_0Egal_1Red_2Blue_3NbAVRed_4NbAVBlue reads the displayed
' labels to rank points, then advantage counts, then a marker in the result text.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports Microsoft.Office
Imports System.Drawing.Graphics
Imports System.Drawing.SystemIcons
Imports System.Drawing.Color
Imports VB = Microsoft.VisualBasic

Partial Public Class FormMatchNewaza1024
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ranks from label text alone, with Val turning blank or non-numeric text into 0. For example,
    ''' 4-4 on points with 2 advantages to 1 for red returns 3. Any branch that reaches End Function
    ''' without a Return yields the Integer default 0.
    ''' </summary>
    Private Function WinIs_0Egal_1Red_2Blue_3NbAVRed_4NbAVBlue() As Integer
        'donne le code gagnant 0pour Egal , 1 pour rouge, 2 pour blanc, 3pour NB Av Red , 4pour NbAv Blue
        Dim PtsRouge, PtsBlue, NbAVrouge, NbAVBlanc As Integer
        Dim sd As String
        Dim sg As String
        Const vrai As Boolean = True
        Const faux As Boolean = False

        PtsRouge = Val(LabPTSRED.Text) : PtsBlue = Val(LabPTSBLUE.Text)
        NbAVrouge = Val(LabIndicNBAVRed.Text) : NbAVBlanc = Val(LabIndicNBAVBlue.Text)
        sg = ScoreGauche(LabResult.Text) : sd = ScoreDroite(Me.LabResult.Text)

        Select Case True
            Case PtsRouge > PtsBlue : Return 1
            Case PtsBlue > PtsRouge : Return 2
            Case PtsRouge = PtsBlue
                Select Case True
                    Case NbAVrouge > NbAVBlanc : Return 3
                    Case NbAVBlanc > NbAVrouge : Return 4
                    Case NbAVrouge = NbAVBlanc
                        ' On a full tie, sd and sg are taken again here with left and right
                        ' swapped. Only the last character of each is tested against "D": sd (from
                        ' ScoreGauche) gives 1 and sg (from ScoreDroite) gives 2, with sd checked
                        ' first. Neither ending in "D" gives 0.
                        sd = ScoreGauche(LabResult.Text) : sg = ScoreDroite(Me.LabResult.Text)
                        Dim finD As String = Mid(sd, Len(sd), 1)
                        Dim finG As String = Mid(sg, Len(sg), 1)
                        Select Case "D"
                            Case finD : Return 1
                            Case finG : Return 2
                            Case Else : Return 0
                        End Select
                    Case Else

                End Select
            Case Else

        End Select
        'end of function 
    End Function

    Private Sub FormMatchNewaza1024_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Const vrai As Boolean = True
        Const faux As Boolean = False
        ' The key is marked handled before any branch, so no other handler acts on it whatever key
        ' was pressed.
        e.Handled = True
        Select Case True

            ' Space hides the team and final banners and stops the final-text scroll, then flips
            ' the main clock. ChronoMainStoppé is the only record of the running state, so it must
            ' change together with TimerMain.Enabled.
            Case e.KeyCode = Keys.Space
                Lab_cat_team_show.Visible = faux : LabFinale.Visible = faux
                TexteDéfileTexteFinales.Enabled = faux
                If LabChronoMAIN.Text = "TIME" Then EffaceTIMEonMain()
                Select Case ChronoMainStoppé
                    Case faux
                        TimerMain.Enabled = faux
                        TimerMain.Stop()
                        ChronoMainStoppé = vrai
                        ' The stopped clock is drawn in the control colour and the running one in
                        ' yellow.
                        LabChronoMAIN.ForeColor = SystemColors.Control
                    Case vrai
                        TimerMain.Enabled = vrai
                        ChronoMainStoppé = faux
                        LabChronoMAIN.ForeColor = Yellow
                End Select
        End Select
        Select Case True
            Case e.KeyCode = Keys.Escape : Me.Close()
        End Select

        Select Case e.KeyCode
            Case Keys.F11, Keys.F12
                Select Case True
                    ' F11 and F12 both act on whichever medical clock is running, checking red
                    ' first, so only one is toggled per key press.
                    Case vrai = TimerMédicRed.Enabled : permuteChronoMedR()
                    Case vrai = TimerMédicBlue.Enabled : permuteChronoMedB()
                End Select
            Case Keys.Enter
                ' These colon-joined statements all belong to the single-line If, so the category
                ' name is copied, hidden and centred only while TextBox2 is shown.
                If TextBox2.Visible Then LabNomCat.Text = TextBox2.Text : TextBox2.Visible = faux : CentrageNomCat()
                If TextBox1.Visible Then
                    Select Case True
                        ' The text box's fore colour tells which fighter is being edited: the red
                        ' combat colour or the blue combat colour. Any other colour edits no name
                        ' but still hides the box.
                        Case vrai = TextBox1.ForeColor.Equals(coulCOMBATRED)
                            LabNameRed.Text = strToEncodingWindows1252(TextBox1.Text)
                            ' The name is split on "-", and the part after the first dash is the
                            ' country code. For example, "NAME-FRA" gives "FRA", its flag image
                            ' and "FRA" as the three-letter label. With no dash, the generic
                            ' "newaza" image is shown and the label is cleared.
                            tbav = Split(LabNameRed.Text, "-")
                            If UBound(tbav) > 0 Then
                                codP = tbav(1) : PicturePaysRouge.Image = imgFlag(codP)
                                ' When the looked-up image is 100 pixels wide, the generic
                                ' "newaza" picture replaces it, but the code's first three
                                ' characters are still shown.
                                If imgFlag(codP).Width = 100 Then
                                    PicturePaysRouge.Image = imgFlag("newaza") : PicturePaysRouge.Visible = vrai
                                    LabelEXTrouge.Text = Mid(codP, 1, 3)
                                Else
                                    PicturePaysRouge.Visible = vrai
                                    LabelEXTrouge.Text = Mid(codP, 1, 3)
                                End If
                            Else
                                PicturePaysRouge.Image = imgFlag("newaza") : PicturePaysRouge.Visible = vrai
                                LabelEXTrouge.Text = ""
                            End If
                        Case vrai = TextBox1.ForeColor.Equals(coulCOMBATBLUE)
                            LabNameBlue.Text = strToEncodingWindows1252(TextBox1.Text)
                            tbav = Split(LabNameBlue.Text, "-")
                            If UBound(tbav) > 0 Then
                                codP = tbav(1) : PicturePaysBlanc.Image = imgFlag(codP)
                                If imgFlag(codP).Width = 100 Then
                                    PicturePaysBlanc.Image = imgFlag("newaza") : PicturePaysBlanc.Visible = vrai
                                    LabelEXTblanc.Text = Mid(codP, 1, 3)
                                Else
                                    PicturePaysBlanc.Visible = vrai
                                    LabelEXTblanc.Text = Mid(codP, 1, 3)
                                End If
                            Else
                                PicturePaysBlanc.Image = imgFlag("newaza") : PicturePaysBlanc.Visible = vrai
                                LabelEXTblanc.Text = ""
                            End If
                    End Select
                    TextBox1.Visible = faux
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each call scales from the label's current size, so repeated calls keep shrinking. For
    ''' example, 40 points becomes 28, then 19.6. Text of three or more characters, or a screen 1024
    ''' pixels wide or less, takes the 70% size. Otherwise saveTailleFontPTS, set in Load, is
    ''' restored.
    ''' </summary>
    Private Sub FormateLabValIpXxxxText()
        Dim f, g As Single
        f = LabPTSRED.Font.Size * 0.7
        g = LabPTSBLUE.Font.Size * 0.7
        If Len(LabPTSRED.Text) >= 3 Or ResX <= 1024 Then LabPTSRED.Font = New Font("Microsoft Sans Serif", f, FontStyle.Regular, GraphicsUnit.Point, 0) _
        Else LabPTSRED.Font = New Font("Microsoft Sans Serif", saveTailleFontPTS, FontStyle.Regular, GraphicsUnit.Point, 0)
        If Len(LabPTSBLUE.Text) >= 3 Or ResX <= 1024 Then LabPTSBLUE.Font = New Font("Microsoft Sans Serif", g, FontStyle.Regular, GraphicsUnit.Point, 0) _
        Else LabPTSBLUE.Font = New Font("Microsoft Sans Serif", saveTailleFontPTS, FontStyle.Regular, GraphicsUnit.Point, 0)
    End Sub

    ''' <summary>
    ''' Red colours are the same in both schemes. Only the blue side switches between navy on light
    ''' cyan (1) and black on grey (any other value). The blue name label gets a placeholder from
    ''' the language table, which Load overwrites with the real name afterwards.
    ''' </summary>
    Private Sub metcouleurBlanc_0_Ou_Bleu_1(ByVal coul As Integer)
        Select Case coul
            Case 1
                coulCOMBATBLUE = Navy : coulBLUEclair = LightCyan : coulBLUEMoyen = LightCyan : coulBLUEFoncé = Navy
                LabPTSBLUE.BackColor = LightCyan : LabPTSBLUE.ForeColor = Navy : LabNameBlue.BackColor = LightCyan : LabNameBlue.ForeColor = Navy
                LabNameBlue.Text = TabLangCur(242)
                coulCOMBATRED = Red : coulREDclair = Pink : coulREDMoyen = LightCoral : coulREDFoncé = Red
            Case Else
                coulCOMBATBLUE = Black : coulBLUEclair = LightGray : coulBLUEMoyen = WhiteSmoke : coulBLUEFoncé = Black
                coulCOMBATRED = Red : coulREDclair = Pink : coulREDMoyen = LightCoral : coulREDFoncé = Red
                LabNameBlue.Text = TabLangCur(243)
        End Select
    End Sub

    Private Sub FormMatchNewaza1024_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Const vrai As Boolean = True
        Const faux As Boolean = False
        ' Layout happens while the form is hidden; Show/ShowDialog shows it once Load ends (a Show
        ' here, once AjusteAffichage has maximized the form, never returns under Mono).
        Me.Hide()
        ValeurDuIppon = "99" : intValeurDuIppon = 99
        Call AjusteAffichage(Me)
        PanelTeam.Left = PictLogoJJIF.Left - PanelTeam.Width : PanelTeam.Top = PictLogoJJIF.Top
        If CombattantNeWazaBleu Then metcouleurBlanc_0_Ou_Bleu_1(1) Else metcouleurBlanc_0_Ou_Bleu_1(0)
        ' EffBarresAV zeroes both advantage counters, so the two point labels set next start at
        ' "0".
        EffBarresAV()
        LabPTSBLUE.Text = Val(intCompteAVBlue)
        LabPTSRED.Text = Val(intCompteAVRed)
        AllumeShidosBlueAndRed()
        InitialiseTimerMain() : InitialiseTimerMédicRed() : InitialiseTimerMédicBlue()
        LabValIpBlue.Text = ValeurDuIppon : LabValIpRed.Text = ValeurDuIppon
        MestoolTip.AutoPopDelay = 5000
        MestoolTip.InitialDelay = 100
        MestoolTip.ReshowDelay = 50
        MestoolTip.ShowAlways = True
        MestoolTip.SetToolTip(LabClear, TabLangCur(143)) 'clear
        MestoolTip.SetToolTip(LabQuit, TabLangCur(144)) 'quitter 
        MestoolTip.SetToolTip(LabForfaitRED, TabLangCur(146)) 'forfait
        MestoolTip.SetToolTip(LabForfaitBLUE, TabLangCur(146)) 'forfait 
        MestoolTip.SetToolTip(LabHansokuREDdirect, TabLangCur(147)) 'déc direct
        MestoolTip.SetToolTip(LabHansokuBLUEdirect, TabLangCur(147)) 'déc direct 
        MestoolTip.SetToolTip(LabHansokuBLUE, "Hansokumake")
        MestoolTip.SetToolTip(LabHansokuRED, "Hansokumake")
        MestoolTip.SetToolTip(LabelMainChronoStick, TabLangCur(154)) '"Pavé blanc / Couper-Coller / Changer combattants"
        MestoolTip.SetToolTip(PictureBox3, TabLangCur(125)) '125	Démarrer/Stopper le chrono principal
        MestoolTip.SetToolTip(PictureBox4, TabLangCur(155)) '"Démarrer/Stopper le chrono principal (optionnel)"
        MestoolTip.SetToolTip(PictFLAG, TabLangCur(150))
        MestoolTip.SetToolTip(PictureBox1, TabLangCur(149))
        MestoolTip.SetToolTip(LabNameRed, TabLangCur(157)) 'double clic pour changer
        MestoolTip.SetToolTip(LabNameBlue, TabLangCur(157)) 'double clic pour changer
        MestoolTip.SetToolTip(LabNomCat, TabLangCur(157)) 'double clic pour changer
        MestoolTip.SetToolTip(PictChronoMainTémoin, TabLangCur(317))
        MestoolTip.SetToolTip(Label52, TabLangCur(265)) 'score d'avantage
        LabClear.Text = TabLangCur(143) '"Clear" (pour effacer les scores et les pénalités)
        MestoolTip.SetToolTip(LabDécBLUE, TabLangCur(148))
        MestoolTip.SetToolTip(LabDécRED, TabLangCur(148))
        MestoolTip.SetToolTip(Cbt1, CStr(Cbt1.Tag))
        MestoolTip.SetToolTip(Cbt2, CStr(Cbt2.Tag))
        MestoolTip.SetToolTip(Cbt3, CStr(Cbt3.Tag))
        MestoolTip.SetToolTip(Cbt4, CStr(Cbt4.Tag))
        MestoolTip.SetToolTip(Cbt5, CStr(Cbt5.Tag))
        MestoolTip.SetToolTip(Cbt6, CStr(Cbt6.Tag))
        MestoolTip.SetToolTip(Cbt7, CStr(Cbt7.Tag))
        LabQuit.Text = "OK ->" & TabLangCur(144)
        LabAnnule.Text = TabLangCur(10)

        LabNomCat.Text = NomCat
        TextBox1.Visible = faux : TextBox1.Visible = faux
        If Trim(AfficheFinale) <> "" Then
            LabFinale.Text = AfficheFinale : LabFinale.Visible = vrai : TexteDéfileTexteFinales.Enabled = vrai
        Else
            LabFinale.Visible = faux : TexteDéfileTexteFinales.Enabled = faux
        End If

        ' Full names are kept aside, while the labels show at most 37 characters. The flag code is
        ' then parsed from the shortened text.
        chSAVEnomCompletRED = NomduRouge : chSAVEnomCompletBLUE = NomDuBlanc
        LabNameRed.Text = Mid(NomduRouge, 1, 37)
        LabNameBlue.Text = Mid(NomDuBlanc, 1, 37)

        LabelNoMatch.Text = NumMatch
        tbav = Split(LabNameRed.Text, "-")
        If UBound(tbav) > 0 Then
            codP = tbav(1) : PicturePaysRouge.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then
                PicturePaysRouge.Image = imgFlag("newaza") : PicturePaysRouge.Visible = vrai
                LabelEXTrouge.Text = Mid(codP, 1, 3)
            Else
                PicturePaysRouge.Visible = vrai
                LabelEXTrouge.Text = Mid(codP, 1, 3)
            End If
        Else
            PicturePaysRouge.Image = imgFlag("newaza") : PicturePaysRouge.Visible = vrai
            LabelEXTrouge.Text = ""
        End If
        tbav = Split(LabNameBlue.Text, "-")
        If UBound(tbav) > 0 Then
            codP = tbav(1) : PicturePaysBlanc.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then
                PicturePaysBlanc.Image = imgFlag("newaza") : PicturePaysBlanc.Visible = vrai
                LabelEXTblanc.Text = Mid(codP, 1, 3)
            Else
                PicturePaysBlanc.Visible = vrai
                LabelEXTblanc.Text = Mid(codP, 1, 3)
            End If
        Else
            PicturePaysBlanc.Image = imgFlag("newaza") : PicturePaysBlanc.Visible = vrai
            LabelEXTblanc.Text = ""
        End If

        'équipe / combat standard
        Select Case True
            ' A newaza team match loads the team panel and skips the stored-result lookup below.
            Case vrai = b_Equipe_NW : ChargePanelTeam() : PanelTeam.Visible = b_Equipe_NW
            Case Else ' cas de pavé blanc classique (sans équipe):
                Select Case Poule

                    Case faux
                        If Trim(NomDuVainqueur) = "" Then
                            If TypTabR128 Then
                                ' Knockout tables store four cells per match. With NumMatch 3 and
                                ' the 128 layout, the winner is gTab(910) and the "a / b" score is
                                ' gTab(911), split into winner and loser points. Other tables
                                ' start at 801, so match 3 uses 811 and 812. This runs only when
                                ' no winner name is already set.
                                NomDuVainqueur = Trim(gTab(900 + (CInt(NumMatch) - 1) * 4 + 2))
                                PointsDuVainqueur = ScoreGauche(gTab(900 + (CInt(NumMatch) - 1) * 4 + 3))
                                PointsDuPerdant = ScoreDroite(gTab(900 + (CInt(NumMatch) - 1) * 4 + 3))
                            Else ' autres grands tableaux
                                NomDuVainqueur = Trim(gTab(801 + (CInt(NumMatch) - 1) * 4 + 2))
                                If TypTabR646 Or TypTabR326 Or TypTabR166 Or TypTabR86 Then NomDuVainqueur = ModuleTABINT.str_Récupère_NomPlusEXT_Dans_ENREG_strNom(NomDuVainqueur)
                                PointsDuVainqueur = ScoreGauche(gTab(801 + (CInt(NumMatch) - 1) * 4 + 3))
                                PointsDuPerdant = ScoreDroite(gTab(801 + (CInt(NumMatch) - 1) * 4 + 3))
                            End If
                        End If

                    Case vrai
                        ' Pool tables store six cells per match. With NumMatch 2, cells 809 and
                        ' 810 flag red or blue as winner with "1", and cells 811 and 812 hold the
                        ' winner and loser points. If neither cell is "1", red is taken as the
                        ' winner.
                        Select Case "1" : Case Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 2)) : NomDuVainqueur = NomduRouge : Case Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 3)) : NomDuVainqueur = NomDuBlanc : Case Else : NomDuVainqueur = NomduRouge : End Select
                        PointsDuVainqueur = Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 4)) : PointsDuPerdant = Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 5))
                End Select

                If Not TypTabDePoules Then
                    ' A non-empty cell at 1600 plus the match number means the match was already
                    ' played, so the saved panel and result are restored instead of zeroing the
                    ' points. Pool tables test cell 1601 only.
                    If Not Trim(gTab(1600 + NumMatch)) = "" Then 'a déjà été joué
                        If Not FdeMatchSimple Then RemetMiniPanelSauvé()
                        ContrôlePoints()
                        LabResult.Text = Trim(PointsDuVainqueur) & " / " & Trim(PointsDuPerdant)
                    Else
                        LabPTSRED.Text = "0"
                        LabPTSBLUE.Text = "0"
                    End If
                Else
                    If vrai = TypTabDePoules Then
                        If Not Trim(gTab(1601)) = "" Then 'a déjà été joué
                            If Not FdeMatchSimple Then RemetMiniPanelSauvé()
                            ContrôlePoints()
                            LabResult.Text = Trim(PointsDuVainqueur) & " / " & Trim(PointsDuPerdant)
                        Else
                            LabPTSRED.Text = "0"
                            LabPTSBLUE.Text = "0"
                        End If
                    End If
                End If
                MAJdeLabresult()
                MontreBigAvantage0rien1rouge2bleu(0)
                LabPTSRED.Text = Trim(LabPTSRED.Text)
                LabPTSBLUE.Text = Trim(LabPTSBLUE.Text)

        End Select
        ' On screens 1024 pixels wide or less, the point font drops to 90% in bold. The resulting
        ' size is saved as the reference that FormateLabValIpXxxxText restores.
        If ResX <= 1024 Then
            saveTailleFontPTS = LabPTSRED.Font.Size * 0.9
            LabPTSRED.Font = New Font("Microsoft Sans Serif", saveTailleFontPTS, FontStyle.Bold)
            LabPTSBLUE.Font = New Font("Microsoft Sans Serif", saveTailleFontPTS, FontStyle.Bold)
        Else : saveTailleFontPTS = LabPTSRED.Font.Size
        End If

        LabPTSRED.TextAlign = ContentAlignment.MiddleCenter
        LabPTSBLUE.TextAlign = ContentAlignment.MiddleCenter
        Call Centrage_ChronoMain()
        CentrageNomCat()
        Call Centrage_ChronosMed()
        ' PlacementBarresAV reads the advantage labels' positions before ColleBarresDesPoints
        ' restacks them, and its height becomes the maximum that MontreBarresAV uses.
        Call PlacementBarresAV()
        Call ColleBarresDesPoints()
        Call CentreBarreChronoMain()
        Dim t, htau As Integer

        t = PictLogoJJIF.Top
        htau = Label52.Top
        Dim gch As Integer = PictLogoJJIF.Left

        Dim hBouge As Integer = htau + Label52.Height
        ' The indicator's top works out to the logo top plus half of Label52's height. For
        ' example, a height of 40 puts it 20 pixels below the logo's top.
        PictChronoMainTémoin.Top = t + (hBouge - htau) / 2
        PictChronoMainTémoin.Left = 10

        ' Both statements after Then belong to the single-line If, so on short screens the panel
        ' moves to the left edge and the indicator sits right after the main clock.
        If ResY < 769 Then PanelTeam.Left = 0 : PictChronoMainTémoin.Left = LabChronoMAIN.Left + LabChronoMAIN.Width
        ' This overrides the visibility set in the team branch, showing the panel for either kind
        ' of team match.
        PanelTeam.Visible = b_Equipe Or b_Equipe_NW
        PictureCartonB.Visible = faux
        PictureCartonR.Visible = faux
        Call Centrage2020()
        ' Mono stacks the labels' windows against the designer's order (the columns Label5 and
        ' Label7 hid the points, shidos and medical clocks): restack them in the designer's order.
        For Each c As Control In Controls.Cast(Of Control).Reverse().ToArray() : c.BringToFront() : Next

    End Sub

    ''' <summary>
    ''' The stick spans from the left edge of the blue shido panel to the right edge of the red one.
    ''' </summary>
    Private Sub CentreBarreChronoMain()
        LabelMainChronoStick.Left = LabShidoBluePanel.Left
        LabelMainChronoStick.Width = LabShidoRedPanel.Left + LabShidoRedPanel.Width - LabShidoBluePanel.Left
    End Sub

    ''' <summary>
    ''' Each call sets one label's top to the bottom of the label above it. The chain therefore runs
    ''' downward from the ippon label, and reordering these calls would stack labels against
    ''' positions not yet updated.
    ''' </summary>
    Private Sub ColleBarresDesPoints()
        colle_CtrlBas_à_CtrlHaut(LabPts5Blue, LabIpponBlue)
        colle_CtrlBas_à_CtrlHaut(LabPts4Blue, LabPts5Blue)
        colle_CtrlBas_à_CtrlHaut(LabPts3Blue, LabPts4Blue)
        colle_CtrlBas_à_CtrlHaut(LabPts2Blue, LabPts3Blue)
        colle_CtrlBas_à_CtrlHaut(LabPts1Blue, LabPts2Blue)
        colle_CtrlBas_à_CtrlHaut(LabPtsAVBlue, LabPts1Blue)
        colle_CtrlBas_à_CtrlHaut(LabPts5Red, LabIpponRed)
        colle_CtrlBas_à_CtrlHaut(LabPts4Red, LabPts5Red)
        colle_CtrlBas_à_CtrlHaut(LabPts3Red, LabPts4Red)
        colle_CtrlBas_à_CtrlHaut(LabPts2Red, LabPts3Red)
        colle_CtrlBas_à_CtrlHaut(LabPts1Red, LabPts2Red)
        colle_CtrlBas_à_CtrlHaut(LabPtsAVRed, LabPts1Red)
    End Sub

    Private Sub colle_CtrlBas_à_CtrlHaut(ByVal CtrlBas As Control, ByVal CtrlHaut As Control)
        CtrlBas.Top = CtrlHaut.Top + (CtrlHaut.Height)
    End Sub

    ''' <summary>
    ''' Each advantage bar is stretched from its own top down to the bottom of its side's advantage
    ''' label. The red height becomes the full length that MontreBarresAV measures against.
    ''' </summary>
    Private Sub PlacementBarresAV()
        Dim bot, haut As Integer
        bot = LabPtsAVBlue.Top + LabPtsAVBlue.Height
        haut = LabarreAVBlue.Top
        LabarreAVBlue.Height = bot - haut
        bot = LabPtsAVRed.Top + LabPtsAVRed.Height
        haut = LabarreAVRed.Top
        LabarreAVRed.Height = bot - haut
        intLongMaxDeBarres = LabarreAVRed.Height
    End Sub

    ''' <summary>
    ''' Each medical clock and its picture are centred together on a column. For example, with the
    ''' column at left 100 and width 200 (centre 200), a clock 120 wide and a picture 40 wide, the
    ''' blue clock is placed at 160 with its picture at 120. The red clock goes at 120 with its
    ''' picture at 240. Both pairs span 120 to 280.
    ''' </summary>
    Private Sub Centrage_ChronosMed()
        Dim l, w As Integer
        w = Label5.Width
        l = Label5.Left
        ' The "/" gives a Double that is rounded when stored in an Integer, so odd widths may
        ' shift by one pixel.
        Dim Mil As Integer = l + w / 2
        LabChronoMedBLUE.Left = Mil - (LabChronoMedBLUE.Width - PictureBox3.Width) / 2

        Dim We As Integer = Label7.Width : l = Label7.Left : Mil = l + We / 2
        LabChronoMedRED.Left = Mil - (LabChronoMedRED.Width + PictureBox4.Width) / 2
        PictureBox3.Left = LabChronoMedBLUE.Left - PictureBox3.Width : PictureBox4.Left = LabChronoMedRED.Left + LabChronoMedRED.Width
    End Sub

    ''' <summary>
    ''' Centres the main clock between the blue label's left edge and the red label's right edge.
    ''' For example, a blue left of 50 and a red label at 600 with width 300 give a centre of 475,
    ''' so a 200-wide clock starts at 375.
    ''' </summary>
    Private Sub Centrage_ChronoMain()
        Dim Lbleu, Lrouge, wrouge, wChronoTR As Integer
        Lbleu = LabPTSBLUE.Left : Lrouge = LabPTSRED.Left : wrouge = LabPTSRED.Width : wChronoTR = LabChronoMAIN.Width
        Dim LmilDefComp As Integer = Lbleu + ((Lrouge + wrouge - Lbleu) / 2)
        LabChronoMAIN.Left = LmilDefComp - wChronoTR / 2
    End Sub

    ''' <summary>
    ''' Keeps each bar's bottom fixed and lets it grow upward. For example, with a full length of
    ''' 300 and a bar 100 high, the bar's top is set 200 pixels below the ippon label's top.
    ''' </summary>
    Private Sub MontreBarresAV()
        Dim aff As Integer
        aff = intLongMaxDeBarres - LabarreAVBlue.Height
        LabarreAVBlue.Location = New Point(LabarreAVBlue.Location.X, LabIpponBlue.Location.Y + aff)
        LabarreAVBlue.Visible = True
        aff = intLongMaxDeBarres - LabarreAVRed.Height
        LabarreAVRed.Location = New Point(LabarreAVRed.Location.X, LabIpponRed.Location.Y + aff)
        LabarreAVRed.Visible = True
        LabarreAVRed.Visible = True
    End Sub

    ''' <summary>
    ''' Clears both advantage counts and their indicator labels and hides the bars. The point labels
    ''' are not touched.
    ''' </summary>
    Private Sub EffBarresAV()
        LabarreAVBlue.Visible = False
        LabarreAVRed.Visible = False
        intCompteAVBlue = 0 : intCompteAVRed = 0
        LabIndicNBAVBlue.Text = "0"
        LabIndicNBAVRed.Text = "0"
    End Sub

    ''' <summary>
    ''' The counter is the source of truth: the indicator text and the bar size are both rebuilt
    ''' from it.
    ''' </summary>
    Private Sub IncrémenteBarreAVRed()
        intCompteAVRed = intCompteAVRed + 1
        LabIndicNBAVRed.Text = Val(intCompteAVRed)
        RedimensionneBarresAV()
    End Sub

    Private Sub DécrémenteBarreAVRed()
        ' At zero the call does nothing, so the red advantage count never goes negative.
        If intCompteAVRed < 1 Then Exit Sub
        intCompteAVRed -= 1
        LabIndicNBAVRed.Text = Val(intCompteAVRed)
        RedimensionneBarresAV()
    End Sub

End Class
