Option Strict Off
Option Explicit On
Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

    Private Sub FormMatchFighting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Rép() As String
        Dim Lu As Boolean = True


        ' The form stays hidden while controls are resized and moved; Me.Show near the end reveals
        ' it only once the layout is final.
        Me.Hide()

        If LabNameRed.Width = 1001 Or PictFLAG.Width = 40 Then
            AjusteAffichageFightBIS(Me)
        End If

        ' Below 768 pixels of height, the panels are shrunk and the points and chrono fonts are
        ' reduced so everything fits.
        If ResY < 768 Then
            AjustePanels(Panel1)
            AjustePanels(PanelShidoRED)
            AjustePanels(Panel2)
            AjustePanels(Panel3)
            AjustePanels(Panel4)

            LabPTSRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 120, FontStyle.Bold)
            LabPTSBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 120, FontStyle.Bold)
            LabChronoMAIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 60, FontStyle.Bold)
            LabChronoImmobRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 40, FontStyle.Bold)
            LabChronoImmobBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 40, FontStyle.Bold)

        Else
            'Mise en place CatPool
            Dim LargeurElément As Integer = Panel1.Width
            ' Half the extra width from RatioLargeur becomes the left margin. For example, a width
            ' of 400 with a ratio of 1.5 gives (600 - 400) / 2 = 100 pixels.
            Dim marge As Object = (LargeurElément * RatioLargeur - LargeurElément) / 2
            Panel1.Left += marge
        End If

        Panel1.Top = LabNomCat.Top + LabNomCat.Height

        'Variables ChronoMAIN
        ChronoMainStoppé = True
        ' The main chrono is drawn in the background colour, so it stays invisible until it is
        ' started.
        LabChronoMAIN.ForeColor = coulFond   'invisible
        ' Load adds each Elapsed handler exactly once. Adding it a second time would make every
        ' tick count twice.
        AddHandler MainTimer.Elapsed, AddressOf OnTimedEventMain
        ' The Elapsed event of a System.Timers.Timer runs every 1000 ms, marshalled onto the form's
        ' UI thread through SynchronizingObject.
        ' It stays disabled so nothing counts until a chrono is started.
        MainTimer.SynchronizingObject = Me
        MainTimer.Interval = 1000
        MainTimer.Enabled = False

        'Variables ChronoImmobRouge
        ChronoImmobRougeStoppé = True
        LabChronoImmobRED.ForeColor = System.Drawing.SystemColors.GrayText
        LabChronoImmobRED.Text = "00"
        AddHandler ImmobRougeTimer.Elapsed, AddressOf OnTimedEventRouge
        ImmobRougeTimer.SynchronizingObject = Me
        ImmobRougeTimer.Interval = 1000
        ImmobRougeTimer.Enabled = False
        MedicRedTimer.EndInit()


        'Variables ChronoImmobBleu
        MedicBlueTimer.BeginInit()
        ChronoImmobBlueStoppé = True
        LabChronoImmobBLUE.ForeColor = System.Drawing.SystemColors.GrayText
        LabChronoImmobBLUE.Text = "00"
        AddHandler ImmobBlueTimer.Elapsed, AddressOf OnTimedEventBlue
        ImmobBlueTimer.SynchronizingObject = Me
        ImmobBlueTimer.Interval = 1000
        ImmobBlueTimer.Enabled = False
        MedicBlueTimer.EndInit()

        'Variables ChronoMedicBleu
        ChronoMedicBlueStoppé = True
        LabChronoMedBLUE.ForeColor = System.Drawing.SystemColors.GrayText
        LabChronoMedBLUE.Text = chTempsMEDICAL
        AddHandler MedicBlueTimer.Elapsed, AddressOf OnTimedEventMedicBlue
        MedicBlueTimer.SynchronizingObject = Me
        MedicBlueTimer.Interval = 1000
        MedicBlueTimer.Enabled = False

        'Variables ChronoMedicRouge
        ChronoMedicRedStoppé = True
        LabChronoMedRED.ForeColor = System.Drawing.SystemColors.GrayText
        LabChronoMedRED.Text = chTempsMEDICAL
        AddHandler MedicRedTimer.Elapsed, AddressOf OnTimedEventMedicRed
        MedicRedTimer.SynchronizingObject = Me
        MedicRedTimer.Interval = 1000
        MedicRedTimer.Enabled = False

        'Déclaration ChronoDéfile affichage texteFinales
        AddHandler TexteDéfileTexteFinales.Elapsed, AddressOf OnTexteDéfileTexteFinales
        ' The final text scrolls every 500 ms. It only runs when LabFinale has text (see below).
        TexteDéfileTexteFinales.SynchronizingObject = Me
        TexteDéfileTexteFinales.Interval = 500
        TexteDéfileTexteFinales.Enabled = False


        Init()
        VidePoints()

        'Initialisation ChronoWAImmobilisation
        tpRinc = 2
        tpBinc = 2

        'initialisation des labels pour affichage des pts / Rouge et Blanc
        LabPTSRED.TextAlign = ContentAlignment.MiddleCenter
        LabPTSBLUE.TextAlign = ContentAlignment.MiddleCenter

        LabNomCat.Text = NomCat

        TextBox1.Visible = False

        'Si texte éditeur de finales est non vide, on l'affiche
        If Trim(AfficheFinale) <> "" Then
            LabFinale.Text = AfficheFinale
            LabFinale.Visible = True
            TexteDéfileTexteFinales.Enabled = True
        Else
            LabFinale.Visible = False
            TexteDéfileTexteFinales.Enabled = False
        End If

        'Affichage des noms de Blanc et de Rouge
        chSAVEnomCompletRED = NomduRouge
        chSAVEnomCompletBLUE = NomDuBlanc

        LabNameRed.Text = FormateNomsMatchFight(NomduRouge)
        LabNameBlue.Text = FormateNomsMatchFight(NomDuBlanc)
        LabelNoMatch.Text = NumMatch

        'Recherche pays du Rouge

        tbav = Split(LabNameRed.Text, "-")
        If UBound(tbav) > 0 Then                                     'Si délimiteur '-' présent dans nom Rouge, split 
            codP = tbav(1)                                              'tbav(1) = Code Pays rouge
            PicturePaysRouge.Image = imgFlag(codP)                      'Affichage du drapeau Rouge

            ' imgFlag returns a 100-pixel-wide image when it has no flag for the code, so that
            ' width means the flag is hidden.
            If imgFlag(codP).Width = 100 Then                        'test que drapeau trouvé par rapport code pays rouge
                PicturePaysRouge.Visible = False                     'drapeau inconnu
            Else
                PicturePaysRouge.Visible = True                     'drapeau ok
            End If
        Else
            PicturePaysRouge.Visible = False                         'pas de code pays rouge trouvé
        End If

        'Recherche pays du Blanc
        tbav = Split(LabNameBlue.Text, "-")
        If UBound(tbav) > 0 Then                                     'Si délimiteur '-' présent dans nom Blanc, split
            codP = tbav(1)                                              'tbav(1) = Code Pays Blanc
            PicturePaysBlanc.Image = imgFlag(codP)                      'Affichage du drapeau Blanc
            If imgFlag(codP).Width = 100 Then                        'test que drapeau trouvé par rapport code pays blanc
                PicturePaysBlanc.Visible = False                     'drapeau inconnu
            Else
                PicturePaysBlanc.Visible = True                     'drapeau ok
            End If
        Else
            PicturePaysBlanc.Visible = False                         'pas de code pays blanc trouvé
        End If

        ' Without pools, each match takes 4 gTab slots: +2 holds the winner name and +3 the score
        ' string. In the branch below, 900 + (3 - 1) * 4 gives slots 910 and 911 for match 3.
        If Poule = 0 Then
            If TypTabR128 = True Then
                'Traitement Pool Pool ou Direct Direct
                '*************************************
                NomDuVainqueur = Trim(gTab(900 + (NumMatch - 1) * 4 + 2))   'nom du vainqueur
                LabNameRed.Text = FormateNomsMatchFight(NomduRouge)
                LabNameBlue.Text = FormateNomsMatchFight(NomDuBlanc)

                'Extraction du nom de la bd du vainqueur
                PointsDuVainqueur = ScoreGauche(gTab(900 + (NumMatch - 1) * 4 + 3))                 'Point vainqueur 

                PointsDuPerdant = ScoreDroite(gTab(900 + (NumMatch - 1) * 4 + 3))            'Point perdant
            Else
                'Traitement Rebute
                '*****************
                NomDuVainqueur = Trim(gTab(801 + (NumMatch - 1) * 4 + 2))   'nom du vainqueur

                ' The EXT part of the winner name is handled only for these table types.
                If TypTabR646 = True Or TypTabR326 = True Or TypTabR166 = True Or TypTabR86 = True Then
                    NomDuVainqueur = str_Récupère_NomPlusEXT_Dans_ENREG_strNom(NomDuVainqueur) 'Suppression/conservation du EXt selon ModeNomSaisie
                End If

                LabNameRed.Text = FormateNomsMatchFight(NomduRouge)
                LabNameBlue.Text = FormateNomsMatchFight(NomDuBlanc)

                'Extraction du nom de la bd du vainqueur
                PointsDuVainqueur = ScoreGauche(gTab(801 + (NumMatch - 1) * 4 + 3))     'Point vainqueur

                PointsDuPerdant = ScoreDroite(gTab(801 + (NumMatch - 1) * 4 + 3))  'Point perdant
            End If
        ElseIf Poule = Lu Then
            ' In pools each match takes 6 slots from 801: +2 and +3 are the red and blue winner
            ' flags, +4 and +5 the winner and loser points. Match 2 uses slots 807 to 810.
            Dim coulBin As String

            coulBin = "1"                                                               'Recherche vainqueur testé Rouge

            ' Red is tested first. If neither flag is "1", red is still taken as the winner.
            If coulBin = Trim(gTab(801 + (NumMatch - 1) * 6 + 2)) Then
                NomDuVainqueur = NomduRouge
            ElseIf coulBin = Trim(gTab(801 + (NumMatch - 1) * 6 + 3)) Then                                          'Recherche vainqueur testé Blanc
                NomDuVainqueur = NomDuBlanc
            Else
                NomDuVainqueur = NomduRouge
            End If

            PointsDuVainqueur = Trim(gTab(801 + (NumMatch - 1) * 6 + 4))                 'Point vainqueur
            PointsDuPerdant = Trim(gTab(801 + (NumMatch - 1) * 6 + 5))                  'Point perdant

        End If

        If FdeMatchSimple = False Then
            RemetMiniPanelSauvé()
        End If


        ' The record line is started only while chTicketTestRetB is empty, so later loads append
        ' nothing here. Fields are separated by "$", and their order is the line's layout.
        If Len(chTicketTestRetB) = 0 Then                                   'Si ticket test RETour vide, on s'occupe du code de la fin du combat
            '***************************************************
            'Si c'est le 1er combat, création du début de ligne
            '***************************************************

            chTicketTestRetB += "Fighting$"                                         'code fonction de retour du test
            ' Registry.GetValue returns "Testeur" when the value is missing. When the key itself
            ' is missing it returns Nothing, and the field is left empty.
            chTicketTestRetB += My.Computer.Registry.GetValue(MonRegistre, "NomUtilisateur", "Testeur") & "$"     'nom utilisateur
            chTicketTestRetB += IIf(DroitFighting, "true", "false") & "$"           'droit Fighting
            chTicketTestRetB += Title & "$"                                         'nom de l'appli
            chTicketTestRetB += NomCat & "$"                                        'nom de la catégorie
            'conversion date OK?

            Rép = Split(AAAAMMJJHHMMSSVersDateSys(gTab(4)), " ")

            If UBound(Rép) > 0 Then
                chTicketTestRetB += strSansDeuxPoints(Rép(1)) & "$"
            Else
                chTicketTestRetB += CStr(Date.Now.Hour) & ":" & CStr(Date.Now.Minute) & "$"
            End If

            ' Same test as above, so the time and date fields always come from the same source.
            If UBound(Rép) > 0 Then
                chTicketTestRetB += gTab(4) & "$"                                   'date
            Else
                chTicketTestRetB += DateSysVersAAAAMMJJHHMMSS(Date.Now) & "$"       'timing 
            End If

            chTicketTestRetB += "000" & "$"                                         'prog rouge
            chTicketTestRetB += FightTempsCombat & "$"                              'durée
            chTicketTestRetB += FormateNomsMatchFight(NomduRouge) & "$"               'nom Rouge complet
            chTicketTestRetB += FormateNomsMatchFight(NomDuBlanc) & "$"               'nom bleu complet

            chTicketTestRetB += "0 / 0" & "$"                                       'score
            ' The last field has no trailing "$".
            chTicketTestRetB += ""                                                  'fin de ligne sans "$"
        End If


        '*******************************************************************************
        'Attribution des labels tooltip tooltip  et curseur
        '*******************************************************************************

        LabQuit.Text = TabLangCur(269)
        LabAnnule.Text = TabLangCur(270)
        LabClear.Text = TabLangCur(143)

        ' Only the first letter of the translation is shown, in upper case. The full text goes
        ' into the tooltip.
        LabBlessureRED.Text = UCase(Mid(TabLangCur(145), 1, 1))
        LabBlessureBLUE.Text = UCase(Mid(TabLangCur(145), 1, 1))

        LabTémoinRedChui1.Text = TabLangCur(159)
        LabTémoinRedChui2.Text = TabLangCur(159)
        LabTémoinBlueChui1.Text = TabLangCur(159)
        LabTémoinBlueChui2.Text = TabLangCur(159)

        ' Delays are in milliseconds: the tooltip appears after 100 ms, stays 5 s, and takes 50 ms
        ' between controls. ShowAlways shows it even when the form is not active.
        MestoolTip.AutoPopDelay = 5000
        MestoolTip.InitialDelay = 100
        MestoolTip.ReshowDelay = 50
        MestoolTip.ShowAlways = True


        ' Si on affiche un Label/Image/Textbox, il doit être placé à ce tooltip
        ' Si on clique sur un Label/Image/Textbox, il doit être placé à cet autre tooltip
        MestoolTip.SetToolTip(LabClear, TabLangCur(143))
        MestoolTip.SetToolTip(LabQuit, TabLangCur(144))
        MestoolTip.SetToolTip(LabBlessureRED, TabLangCur(145))
        MestoolTip.SetToolTip(LabBlessureBLUE, TabLangCur(145))
        MestoolTip.SetToolTip(LabForfaitRED, TabLangCur(146))
        MestoolTip.SetToolTip(LabForfaitBLUE, TabLangCur(146))
        MestoolTip.SetToolTip(LabHansokuREDdirect, TabLangCur(147))
        MestoolTip.SetToolTip(LabHansokuBLUEdirect, TabLangCur(147))
        MestoolTip.SetToolTip(LabHansokuBLUE, "Hansokumake")
        MestoolTip.SetToolTip(LabHansokuRED, "Hansokumake")
        MestoolTip.SetToolTip(LabDecisionRED, TabLangCur(148))
        MestoolTip.SetToolTip(LabDecisionBLUE, TabLangCur(148))
        MestoolTip.SetToolTip(PictureBox1, TabLangCur(149))
        MestoolTip.SetToolTip(PictFLAG, TabLangCur(150))
        MestoolTip.SetToolTip(LabelNoMatch, TabLangCur(151))
        MestoolTip.SetToolTip(Label36, TabLangCur(152))
        MestoolTip.SetToolTip(Label38, TabLangCur(153))
        MestoolTip.SetToolTip(LabelMainChronoStick, TabLangCur(154))
        MestoolTip.SetToolTip(PictureBox3, TabLangCur(155))
        MestoolTip.SetToolTip(PictureBox4, TabLangCur(156))
        MestoolTip.SetToolTip(LabNameRed, TabLangCur(157))
        MestoolTip.SetToolTip(LabNameBlue, TabLangCur(157))
        MestoolTip.SetToolTip(LabNomCat, TabLangCur(157))


        MestoolTip.SetToolTip(LabIpponREDPart1, "Ippon 2pts Part 1.")
        MestoolTip.SetToolTip(LabIpponREDPart2, "Ippon 2pts Part 2.")
        MestoolTip.SetToolTip(LabIppon2PTSREDPart3, "Ippon 2pts Part 3.")
        MestoolTip.SetToolTip(LabIppon3PTSREDPart3, "Ippon 3pts Part 3.")

        MestoolTip.SetToolTip(LabIpponBLUEPart1, "Ippon 2pts Part 1.")
        MestoolTip.SetToolTip(LabIpponBLUEPart2, "Ippon 2pts Part 2.")
        MestoolTip.SetToolTip(LabIppon2PTSBLUEPart3, "Ippon 2pts Part 3.")
        MestoolTip.SetToolTip(LabIppon3PTSBLUEPart3, "Ippon 3pts Part 3.")

        MestoolTip.SetToolTip(LabShidoREDPart1, "Shido Part 1.")
        MestoolTip.SetToolTip(LabShidoREDPart2, "Shido Part 2.")
        MestoolTip.SetToolTip(LabShidoREDPart3, "Shido Part 3.")

        MestoolTip.SetToolTip(LabChuiREDPart1, "Chui Part 1.")
        MestoolTip.SetToolTip(LabChuiREDPart2, "Chui Part 2.")
        MestoolTip.SetToolTip(LabChuiREDPart3, "Chui Part 3.")

        MestoolTip.SetToolTip(LabShidoBLUEPart1, "Shido Part 1.")
        MestoolTip.SetToolTip(LabShidoBLUEPart2, "Shido Part 2.")
        MestoolTip.SetToolTip(LabShidoBLUEPart3, "Shido Part 3.")

        MestoolTip.SetToolTip(LabChuiBLUEPart1, "Chui Part 1.")
        MestoolTip.SetToolTip(LabChuiBLUEPart2, "Chui Part 2.")
        MestoolTip.SetToolTip(LabChuiBLUEPart3, "Chui Part 3.")

        MestoolTip.SetToolTip(LabMaskWARED, "Waza ari 1pt")
        MestoolTip.SetToolTip(LabMaskWABLUE, "Waza ari 1pt")

        MestoolTip.SetToolTip(LabWAREDPart1, "WA 1pt Part 1.")
        MestoolTip.SetToolTip(LabWAREDPart2, "WA 1pt Part 2.")
        MestoolTip.SetToolTip(LabWAREDPart3, "WA 1pt Part 3.")

        MestoolTip.SetToolTip(LabWABLUEPart1, "WA 1pt Part 1.")
        MestoolTip.SetToolTip(LabWABLUEPart2, "WA 1pt Part 2.")
        MestoolTip.SetToolTip(LabWABLUEPart3, "WA 1pt Part 3.")


        MestoolTip.SetToolTip(LabChronoMAIN, TabLangCur(154))
        MestoolTip.SetToolTip(LabChronoImmobRED, TabLangCur(152))
        MestoolTip.SetToolTip(LabChronoImmobBLUE, TabLangCur(153))
        MestoolTip.SetToolTip(LabChronoMedRED, TabLangCur(155))
        MestoolTip.SetToolTip(LabChronoMedBLUE, TabLangCur(156))

        MestoolTip.SetToolTip(LabTémoinRedChui1, TabLangCur(159))
        MestoolTip.SetToolTip(LabTémoinRedChui2, TabLangCur(159))
        MestoolTip.SetToolTip(LabTémoinBlueChui1, TabLangCur(159))
        MestoolTip.SetToolTip(LabTémoinBlueChui2, TabLangCur(159))

        MestoolTip.SetToolTip(LabNameRed, TabLangCur(157))
        MestoolTip.SetToolTip(LabNameBlue, TabLangCur(157))


        ' The main chrono starts right at the right edge of the red points label.
        LabChronoMAIN.Left = LabPTSRED.Left + LabPTSRED.Width

        ContrôlePoints()

        LabNomCat.Left = Me.Width - LabNomCat.Width

        ' Panel1 is centred in the space right of the logo. For example, a logo at Left 10 with
        ' Width 190 ends at 200; on a 1024-wide form a 400-wide panel gets 200 + 412 - 200 = 412.
        Panel1.Left = PictLogoJJIF.Left + PictLogoJJIF.Width + ((Me.Width - (PictLogoJJIF.Left + PictLogoJJIF.Width)) / 2) - (Panel1.Width / 2)

        Panel1.Top = PictLogoJJIF.Top
        ' This reduces to LabResult.Top + LabResult.Height, so Panel1 ends at the bottom of
        ' LabResult.
        Panel1.Height = (Panel1.Top + LabResult.Top + LabResult.Height) - Panel1.Top

        ' The two hold-down marks sit just outside Panel1, one on each side. They are centred
        ' vertically on the top of PictureBox3.
        LabValImmobR2.Left = Panel1.Left - LabValImmobR2.Width
        LabValImmobR2.Top = Panel1.Top + PictureBox3.Top - (PictureBox3.Height / 2)
        LabValImmobB2.Left = Panel1.Left + Panel1.Width + 1
        LabValImmobB2.Top = Panel1.Top + PictureBox3.Top - (PictureBox3.Height / 2)
        LabValImmobB2.Visible = True

        ' The chrono picture is centred horizontally over the logo and placed one logo height
        ' above it.
        PictureBoxChrono.Left = PictLogoJJIF.Left + ((PictLogoJJIF.Width - PictureBoxChrono.Width) / 2)
        PictureBoxChrono.Top = PictLogoJJIF.Top - PictLogoJJIF.Height
        Me.Show()


        réinitTimeMain()
        réinitTimeMED()

    End Sub

    ''' <summary>
    ''' The remaining time is kept only as the label text. Each tick parses it, subtracts 1 s and
    ''' writes it back, so the text must stay in the format chMSStoSSint reads.
    ''' </summary>
    Private Sub OnTimedEventMain(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        ' The Elapsed event is raised on a thread proc, so if we want
        ' to output to the console or directly access the UI, we must
        ' invoke onto the UI thread ourselves:

        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        Dim chTime As Integer = chMSStoSSint(LabChronoMAIN.Text)             'conversion from mn:ss to ss:10 en secondes

        chTime -= 1
        LabChronoMAIN.Text = intSStoMSSch(chTime)

        If chTime = 0 Then
            MainTimer.Stop()
            MainTimer.Enabled = False

            ' When time runs out during a hold-down, the main chrono turns grey and green with no
            ' sound, because the hold-down goes on.
            If ImmobRougeTimer.Enabled Or ImmobBlueTimer.Enabled = True Then
                AfficheTIMEonMainGray()  'Affiche le mainTimer en gris et vert si les Immob sont actifs
            Else
                AfficheTIMEonMain()  'Affiche le chrono principal en rouge/jaune
            End If

        End If

    End Sub
    Private Sub AfficheTIMEonMain()
        LabChronoMAIN.ForeColor = System.Drawing.Color.Red
        LabChronoMAIN.BackColor = System.Drawing.Color.Yellow
        ' Refresh repaints the new colours at once, before SonFinTemps runs.
        Me.Refresh()
        SonFinTemps()
    End Sub

    Private Sub AfficheTIMEonMainGray()
        LabChronoMAIN.ForeColor = Color.LimeGreen
        LabChronoMAIN.BackColor = Color.Gray
    End Sub

    Private Sub EffaceTIMEonMain()
        LabChronoMAIN.BackColor = System.Drawing.Color.Black
        LabChronoMAIN.ForeColor = System.Drawing.SystemColors.Control
    End Sub
    ''' <summary>
    ''' The red hold-down counts up by 1 s per tick and is clamped at ImmobIp. Reaching ImmobIp
    ''' stops both this timer and the main timer and shows "IP". Exactly ImmobWA shows "WA".
    ''' </summary>
    Private Sub OnTimedEventRouge(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        ' The Elapsed event is raised on a thread proc, so if we want
        ' to output to the console or directly access the UI, we must
        ' invoke onto the UI thread ourselves:

        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        Dim chTime As Integer = chMSStoSSint(LabChronoImmobRED.Text)        'conversion from SS:10 vers entier
        chTime += 1
        If chTime > ImmobIp Then
            chTime = ImmobIp
        End If

        LabChronoImmobRED.Text = intToIMMOBch(chTime)       'conversion from entier vers SS:10

        'Ajustement width de la barre
        'Calcul nombre de pixel de décrémntation de la barre des points (Rouge et Blanc)
        tpRinc += Incrément
        LabBarForeRouge.Width = LabBarFondRouge.Width - Math.Floor(tpRinc)

        Select Case chTime

            ' This case is tested first, so "WA" can only appear when ImmobWA is below ImmobIp.
            Case Is >= ImmobIp
                ImmobRougeTimer.Enabled = False
                ImmobRougeTimer.Stop()
                ChronoImmobRougeStoppé = True
                AfficheTIMEonRouge()
                LabValImmobR.Visible = True
                LabValImmobR.Text = "IP"
                LabValImmobR2.Visible = True
                LabValImmobR2.Text = "IP"
                MainTimer.Enabled = False
                MainTimer.Stop()
                ChronoMainStoppé = True
                LabChronoMAIN.ForeColor = System.Drawing.SystemColors.Control

            Case Is = ImmobWA
                LabValImmobR.Visible = True
                LabValImmobR.Text = "WA"
                LabValImmobR2.Visible = True
                LabValImmobR2.Text = "WA"

        End Select

    End Sub

    ''' <summary>
    ''' Hands a running red hold-down over to blue. The elapsed time, chrono title, hold-down mark
    ''' and bar progress move to blue, red is reset to "00" in grey, and the blue timer continues
    ''' from the same count.
    ''' </summary>
    Private Sub LabChronoImmobREDInverseBLUERED()
        'Déclaration des variables pour mémorisation des données
        Dim chCOLORactuelBACK = LabChronoImmobRED.BackColor     'FOND Couleur chrono Immob Rouge
        Dim chCOLORactuelFORE = LabChronoImmobRED.ForeColor     'FORE Couleur chrono Immob Rouge
        Dim chTempsImmobActuel = LabChronoImmobRED.Text         'Valeur Chrono Immob Rouge
        Dim chLABEtempsimmobActuel = Label46.Text             'Titre Chrono Immob Rouge
        Dim chValImmob As String = UCase(Trim(LabValImmobR.Text))   'valeur actuelle avant IP et   1:21 (immob sonore)
        LabValImmobR.Text = ""                                              'Effacement label immob
        chValImmob = UCase(Trim(LabValImmobR2.Text))           'valeur actuelle avant IP et   1:21 (immob sonore)
        LabValImmobR2.Text = ""

        'Effacement barre de points
        LabBarFondRouge.Visible = False                                                'Effacement FOND de BARRE DE POINTS
        LabBarForeRouge.Visible = False                                               'Effacement FORE de BARRE DE POINTS

        'En gris FOND TEMOINS ACTIF
        Label46.BackColor = coulInActifTémoinRED                                  'Gris Fond Témoin Chrono Immob RED Vide pour RAZ

        'Effacement Chrono + Titre labels
        LabChronoImmobRED.Text = "00"                                                          'Efface Chrono Immob en cours

        ImmobRougeTimer.Enabled = False                                     'Desactive TIMER
        ChronoImmobRougeStoppé = True                                       'bool Immob stoppé

        'Affectation GRIS couleur FORE / BACK
        LabChronoImmobRED.ForeColor = System.Drawing.SystemColors.GrayText                   'Couleur chrono immob Gris
        LabChronoImmobRED.BackColor = Color.Black                       'Couleur back chrono immob noir pendant La dMarchE

        '***************

        'MODIF
        '***************

        'Inversion couleur fond du LabChrono + fore du label
        LabChronoImmobBLUE.BackColor = Color.Black
        LabChronoImmobBLUE.ForeColor = chCOLORactuelFORE

        LabChronoImmobBLUE.Text = chTempsImmobActuel
        Label47.Text = chLABEtempsimmobActuel

        'Sauvegarde valImmob actuelle chez le vainqueur
        LabValImmobB.Text = chValImmob
        LabValImmobB.Visible = True
        LabValImmobB2.Text = chValImmob
        LabValImmobB2.Visible = True

        ImmobBlueTimer.Enabled = True
        ImmobBlueTimer.Start()

        ActiveOsaeB()                                                           'chTempsImmobActuel

        ChronoImmobBlueStoppé = False                               'Marqueur chrono Immob stoppé

        LabChronoImmobBLUE.ForeColor = coulCOMBATBLUE               'Couleur chrono immob Blue en cours
        LabChronoImmobBLUE.BackColor = Color.Yellow                 'Couleur back Chrono Immob Blue en cours de Combat

        ' Copying the bar progress makes the blue bar keep shrinking from where the red one
        ' stopped.
        tpBinc = tpRinc

        LabBarFondBleu.Visible = True
        LabBarForeBleu.Visible = True
        LabBarFondRouge.Visible = False
        LabBarFondRouge.Visible = False

    End Sub
    ''' <summary>
    ''' Mirror of the red-to-blue handover: blue's time, title, mark and bar progress move to red,
    ''' and blue is reset to "00" in grey.
    ''' </summary>
    Private Sub LabChronoImmobBLUEInverseBLUERED()
        'Déclaration des variables pour mémorisation des données
        Dim chCOLORactuelBACK = LabChronoImmobBLUE.BackColor     'FOND Couleur chrono Immob Blanc
        Dim chCOLORactuelFORE = LabChronoImmobBLUE.ForeColor     'FORE Couleur chrono Immob Blanc
        Dim chTempsImmobActuel = LabChronoImmobBLUE.Text         'Valeur Chrono Immob Blanc
        Dim chLABEtempsimmobActuel = Label47.Text             'Titre Chrono Immob Blanc
        Dim chValImmob As String = UCase(Trim(LabValImmobB.Text))           'valeur actuelle avant IP et   1:21 (immob sonore)
        LabValImmobB.Text = ""                                              'Effacement label immob
        chValImmob = UCase(Trim(LabValImmobB2.Text))           'valeur actuelle avant IP et   1:21 (immob sonore)
        LabValImmobB2.Text = ""


        'Effacement barre de points
        LabBarFondRouge.Visible = False                                                'Effacement FOND de BARRE DE POINTS
        LabBarForeBleu.Visible = False                                                'Effacement FORE de BARRE DE POINTS

        'En gris FOND TEMOINS ACTIF
        Label47.BackColor = coulChronoBleuStoppé                                     'Gris Fond Témoin Chrono Immob BLUE Vide pour RAZ

        'Effacement Chrono + Titre labels
        LabChronoImmobBLUE.Text = "00"                                                         'Efface Chrono Immob en cours

        ImmobBlueTimer.Enabled = False                                      'Desactive TIMER
        ChronoImmobBlueStoppé = True                                        'bool Immob stoppé

        'Affectation GRIS couleur FORE / BACK
        LabChronoImmobBLUE.ForeColor = System.Drawing.SystemColors.GrayText                    'Couleur chrono immob Gris
        LabChronoImmobBLUE.BackColor = Color.Black                         'Couleur back chrono immob noir pendant La dMarchE

        '***************
        'MODIF Inversion CHRONO
        '***************


        'Inversion couleur fond du LabChrono + fore du label

        LabChronoImmobRED.ForeColor = chCOLORactuelFORE
        LabChronoImmobRED.Text = chTempsImmobActuel
        Label46.Text = chLABEtempsimmobActuel

        'Sauvegarde valImmob actuelle chez le vainqueur
        LabValImmobR.Text = chValImmob
        LabValImmobR.Visible = True
        LabValImmobR2.Text = chValImmob
        LabValImmobR2.Visible = True
        ImmobRougeTimer.Enabled = True
        ImmobRougeTimer.Start()

        ActiveOsaeR()                                                           'chTempsImmobActuel

        ChronoImmobRougeStoppé = False                                      'Marqueur chrono Immob stoppé

        LabChronoImmobRED.ForeColor = coulCOMBATRED                         'Couleur chrono immob RED en cours
        LabChronoImmobRED.BackColor = Color.Yellow                 'Couleur back Chrono Immob RED en cours de Combat

        ' Copying the bar progress makes the red bar keep shrinking from where the blue one
        ' stopped.
        tpRinc = tpBinc

        LabBarFondRouge.Visible = True
        LabBarForeRouge.Visible = True
        LabBarFondBleu.Visible = False
        LabBarFondBleu.Visible = False

    End Sub

End Class
