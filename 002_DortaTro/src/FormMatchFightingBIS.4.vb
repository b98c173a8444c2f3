' Prepares the match scoring form before it is shown: it picks the team or single-match controls,
' applies a compact layout on short screens, and sets up every countdown timer stopped. It reads
' the fighters' names, country codes, and the stored winner and points for this match from the
' shared gTab table. It builds the test ticket string once, loads the display texts and tooltips
' from the current language table, and then positions the score, name, chrono and medical controls
' relative to one another. The positioning order matters because most controls take their place
' from controls placed just before them, so moving a step can shift everything after it.
Imports System.Timers


Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    Private Sub FormMatchFightingBIS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        Dim taill_ecran As Integer = 0

        Dim delta As Integer

        Dim milieuNom As Integer

        Dim dél_gauche_Immob As Integer

        Dim ctemp() As String

        Dim wLeftImmobRED As Integer

        Dim wLeftPavé As Integer

        Dim wLeftMedRED As Integer

        ' blnFIN is set to True only so that the Select Case on Poule further down has a True
        ' branch.
        Dim blnFIN As Boolean
        blnFIN = True

        ' The form stays hidden while the controls are moved; ShowDialog shows it once Load ends (a
        ' Show here, once AjusteAffichageFightBIS has maximized the form, never returns under Mono).
        Me.Hide()

        ' In team mode the OK button takes the place of the quit label and Save_V_FI_PTS runs
        ' before anything else is set up; the PictFLAG tooltip also differs between the two modes
        ' further down.
        If b_Equipe Then
            LabQuit.Visible = False
            But_OK_Team.Visible = True

            Save_V_FI_PTS()

        Else
            But_OK_Team.Visible = False
            LabQuit.Visible = True
        End If

        ' Par sécurité au cas où on change de résolution 1024*768
        If LabNameRed.Width = 670 Or PictFLAG.Width = 58 Then
            AjusteAffichageFightBIS(Me)
        End If

        ' On screens no taller than 768 pixels, the chrono strip is rebuilt as one row under
        ' PanelShidoRED. Each control's Left is the previous control's Left plus its Width, so the
        ' widths must be set first. Worked: 10, then 10+15=25, 25+30=55, 55+55=110, 110+30=140.
        If ResY < 769 Then
            PictureBox3.Width = 15
            PictureBox4.Width = 15

            PictureBox3.Height = Label36.Height
            PictureBox4.Height = Label36.Height

            Label36.Width = 30
            Label38.Width = 30

            LabelMainChronoStick.Width = 55

            PictureBox3.Left = 10
            Label36.Left = PictureBox3.Left + PictureBox3.Width
            LabelMainChronoStick.Left = Label36.Left + Label36.Width
            Label38.Left = LabelMainChronoStick.Left + LabelMainChronoStick.Width
            PictureBox4.Left = Label38.Left + Label38.Width

            PictureBox3.Top = PanelShidoRED.Top + PanelShidoRED.Height
            Label36.Top = PanelShidoRED.Top + PanelShidoRED.Height
            LabelMainChronoStick.Top = PanelShidoRED.Top + PanelShidoRED.Height
            Label38.Top = PanelShidoRED.Top + PanelShidoRED.Height
            PictureBox4.Top = PanelShidoRED.Top + PanelShidoRED.Height

            Panel3.Top = PanelShidoRED.Top + PanelShidoRED.Height + Label38.Height
            Panel4.Top = PanelShidoRED.Top + PanelShidoRED.Height + Label38.Height

            LabResult.Top = Panel3.Top + Panel3.Height

            ' Dispositions présentant Ippon Waza Ari par 3 pour le Panel1
            Panel1.Height = PanelShidoRED.Height + Label36.Height + Panel3.Height + LabResult.Height + 10
        End If

        ' Every chrono below is a System.Timers.Timer with SynchronizingObject set to the form, so
        ' Elapsed runs on the UI thread and the handlers can touch labels directly. They all start
        ' disabled and tick every 1000 ms.
        LabChronoMAIN.Text = intSStoMSSch(FightTempsCombat)
        ChronoMainStoppé = True
        LabChronoMAIN.ForeColor = coulFond
        AddHandler MainTimer.Elapsed, New ElapsedEventHandler(AddressOf OnTimedEventMain)
        MainTimer.SynchronizingObject = Me
        MainTimer.Interval = 1000
        MainTimer.Enabled = False

        ChronoImmobRougeStoppé = True
        LabChronoImmobRED.ForeColor = SystemColors.GrayText
        LabChronoImmobRED.Text = "00"

        AddHandler ImmobRougeTimer.Elapsed, New ElapsedEventHandler(AddressOf OnTimedEventRouge)
        ImmobRougeTimer.SynchronizingObject = Me
        ImmobRougeTimer.Interval = 1000
        ImmobRougeTimer.Enabled = False

        ChronoImmobBlueStoppé = True
        LabChronoImmobBLUE.ForeColor = SystemColors.GrayText
        LabChronoImmobBLUE.Text = "00"

        AddHandler ImmobBlueTimer.Elapsed, New ElapsedEventHandler(AddressOf OnTimedEventBlue)
        ImmobBlueTimer.SynchronizingObject = Me
        ImmobBlueTimer.Interval = 1000
        ImmobBlueTimer.Enabled = False

        ChronoMedicBlueStoppé = True
        LabChronoMedBLUE.ForeColor = SystemColors.GrayText
        LabChronoMedBLUE.Text = chTempsMEDICAL

        AddHandler MedicBlueTimer.Elapsed, New ElapsedEventHandler(AddressOf OnTimedEventMedicBlue)
        MedicBlueTimer.SynchronizingObject = Me
        MedicBlueTimer.Interval = 1000
        MedicBlueTimer.Enabled = False

        ChronoMedicRedStoppé = True
        LabChronoMedRED.ForeColor = SystemColors.GrayText
        LabChronoMedRED.Text = chTempsMEDICAL

        AddHandler MedicRedTimer.Elapsed, New ElapsedEventHandler(AddressOf OnTimedEventMedicRed)
        MedicRedTimer.SynchronizingObject = Me
        MedicRedTimer.Interval = 1000
        MedicRedTimer.Enabled = False

        ' The scrolling finals text ticks twice as fast, every 500 ms, and is enabled only when
        ' AfficheFinale has text.
        AddHandler TexteDéfileTexteFinales.Elapsed, New ElapsedEventHandler(AddressOf OnTexteDéfileTexteFinales)
        TexteDéfileTexteFinales.SynchronizingObject = Me
        TexteDéfileTexteFinales.Interval = 500
        TexteDéfileTexteFinales.Enabled = False

        Init()

        ' Vide les points dans la table allocation des points par tatami
        VidePoints()

        tpRinc = 2
        tpBinc = 2

        LabPTSRED.TextAlign = ContentAlignment.MiddleCenter
        LabPTSBLUE.TextAlign = ContentAlignment.MiddleCenter

        LabNomCat.Text = NomCat

        TextBox1.Visible = False

        If Trim(AfficheFinale) <> "" Then
            ' The finals banner spans from the red flag's left edge up to the red points label.
            LabFinale.Left = PicturePaysRouge.Left
            LabFinale.Width = LabPTSRED.Left - PicturePaysRouge.Left
            LabFinale.Text = AfficheFinale
            LabFinale.Visible = True
            TexteDéfileTexteFinales.Enabled = True
        Else
            LabFinale.Visible = False
            TexteDéfileTexteFinales.Enabled = False
        End If
        ' The full names are saved before FormateNomsMatchFight reformats them for display.
        chSAVEnomCompletRED = NomduRouge
        chSAVEnomCompletBLUE = NomDuBlanc

        LabNameRed.Text = FormateNomsMatchFight(NomduRouge)
        LabNameBlue.Text = FormateNomsMatchFight(NomDuBlanc)

        LabelNoMatch.Text = NumMatch

        ' The country code is the part after the first "-" in the formatted name. With no "-" the
        ' flag and code label are cleared, and with several only the second piece is used. A flag
        ' image exactly 100 pixels wide leaves the picture hidden.
        tbav = Split(LabNameRed.Text, "-")
        If UBound(tbav) > 0 Then
            codP = tbav(1)
            Label2.Text = tbav(1)
            PicturePaysRouge.Image = imgFlag(codP)

            If imgFlag(codP).Width = 100 Then
                PicturePaysRouge.Visible = False
            Else
                PicturePaysRouge.Visible = True
            End If
        Else
            PicturePaysRouge.Visible = False
            Label2.Text = ""
        End If

        tbav = Split(LabNameBlue.Text, "-")
        If UBound(tbav) > 0 Then
            codP = tbav(1)
            Label3.Text = tbav(1)
            PicturePaysBlanc.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then
                PicturePaysBlanc.Visible = False
            Else
                PicturePaysBlanc.Visible = True
            End If

        Else
            PicturePaysBlanc.Visible = False
            Label3.Text = ""
        End If

        Dim x As String

        ' Poule False reads an elimination bracket and Poule True reads a group table, and each
        ' lays the matches out in gTab from index 801. NumMatch must be numeric text for CInt.
        Select Case Poule

            Case False ' ELIMINATION DIRECTE

                ' Elimination uses 4 cells per match: offset +2 holds the winner name and +3 a
                ' score string split into left and right points. Worked: NumMatch 3 gives base
                ' 801+(3-1)*4=809, winner at 811, score at 812.
                NomDuVainqueur = Trim(gTab(801 + (CInt(NumMatch) - 1) * 4 + 2))
                If TypTabR646 Or TypTabR326 Or TypTabR166 Or TypTabR86 Then
                    NomDuVainqueur = str_Récupère_NomPlusEXT_Dans_ENREG_strNom(NomDuVainqueur)
                End If
                LabNameRed.Text = FormateNomsMatchFight(NomduRouge)
                LabNameBlue.Text = FormateNomsMatchFight(NomDuBlanc)
                PointsDuVainqueur = ScoreGauche(gTab(801 + (CInt(NumMatch) - 1) * 4 + 3))
                PointsDuPerdant = ScoreDroite(gTab(801 + (CInt(NumMatch) - 1) * 4 + 3))

            Case blnFIN

                ' TABULEE EN MODE GROUPE
                x = "1"
                ' Groups use 6 cells per match: +2 and +3 flag red or blue as winner with "1", and
                ' +4 and +5 hold the points. Worked: NumMatch 2 gives cells 809 to 812. If neither
                ' cell holds "1", red is taken as the winner.
                If x = Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 2)) Then
                    NomDuVainqueur = NomduRouge
                ElseIf x = Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 3)) Then
                    NomDuVainqueur = NomDuBlanc
                Else
                    NomDuVainqueur = NomduRouge
                End If
                PointsDuVainqueur = Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 4))
                PointsDuPerdant = Trim(gTab(801 + (CInt(NumMatch) - 1) * 6 + 5))

        End Select

        If Not FdeMatchSimple Then RemetMiniPanelSauvé()

        ' The ticket is built only once, while the string is still empty, as fields each followed
        ' by "$". Later loads keep the first ticket.
        If Len(chTicketTestRetB) = 0 Then

            chTicketTestRetB = chTicketTestRetB & "Fighting" & "$"
            chTicketTestRetB = chTicketTestRetB & My.Computer.Registry.GetValue(MonRegistre, "NomUtilisateur", "Testeur") & "$"
            chTicketTestRetB = chTicketTestRetB & IIf(DroitFighting, "true", "false") & "$"
            chTicketTestRetB = chTicketTestRetB & Title & "$"
            chTicketTestRetB = chTicketTestRetB & NomCat & "$"

            ' The time field comes from gTab(4): if the converted date has a time part after the
            ' space, that part is written without colons, and gTab(4) itself goes into the next
            ' field. Otherwise the current hour and minute are used, unpadded (9:05 gives 9:5),
            ' and the next field is the current date in the same packed format.
            ctemp = Split(AAAAMMJJHHMMSSVersDateSys(gTab(4)), " ")
            If UBound(ctemp) > 0 Then
                chTicketTestRetB = chTicketTestRetB & strSansDeuxPoints(ctemp(1)) & "$"
            Else
                chTicketTestRetB = chTicketTestRetB & Date.Now.Hour & ":" & Date.Now.Minute & "$"
            End If

            If UBound(ctemp) > 0 Then
                chTicketTestRetB = chTicketTestRetB & gTab(4) & "$"
            Else
                chTicketTestRetB = chTicketTestRetB & DateSysVersAAAAMMJJHHMMSS(Date.Now) & "$"
            End If

            chTicketTestRetB = chTicketTestRetB & "000" & "$"
            chTicketTestRetB = chTicketTestRetB & FightTempsCombat & "$"
            chTicketTestRetB = chTicketTestRetB & FormateNomsMatchFight(NomduRouge) & "$" ' Retourne Nom prénom
            chTicketTestRetB = chTicketTestRetB & FormateNomsMatchFight(NomDuBlanc) & "$" ' Retourne Nom prénom
            chTicketTestRetB = chTicketTestRetB & "0 / 0" & "$"
            chTicketTestRetB = chTicketTestRetB & ""
        End If

        '******** Langage

        LabQuit.Text = TabLangCur(269)
        LabAnnule.Text = TabLangCur(270)

        LabClear.Text = TabLangCur(143)

        ' The injury labels show only the upper-cased first letter of their language text, while
        ' the full text goes into their tooltip.
        LabBlessureRED.Text = UCase(Mid(TabLangCur(145), 1, 1))
        LabBlessureBLUE.Text = UCase(Mid(TabLangCur(145), 1, 1))

        LabTémoinRedChui1.Text = TabLangCur(159)
        LabTémoinRedChui2.Text = TabLangCur(159)

        LabTémoinBlueChui1.Text = TabLangCur(159)
        LabTémoinBlueChui2.Text = TabLangCur(159)

        '*********************** Mise à jour MESSAGE D'AIDE TOOLTIP ************************************
        MestoolTip.AutoPopDelay = 5000
        MestoolTip.InitialDelay = 100
        MestoolTip.ReshowDelay = 50
        MestoolTip.ShowAlways = True

        MestoolTip.SetToolTip(PanelTeam, PanelTeam.Tag)

        MestoolTip.SetToolTip(Cbt1, "Match 1  " & Team_cat_1)
        MestoolTip.SetToolTip(Cbt2, "Match 2  " & Team_cat_2)

        MestoolTip.SetToolTip(Cbt3, "Match 3  " & Team_cat_3)
        MestoolTip.SetToolTip(Cbt4, "Match 4  " & Team_cat_4)

        MestoolTip.SetToolTip(Cbt5, "Match 5  " & Team_cat_5)
        MestoolTip.SetToolTip(Cbt6, "Match 6  " & Team_cat_6)
        MestoolTip.SetToolTip(Cbt7, "Match 7  " & Team_cat_7)

        MestoolTip.SetToolTip(Lab_nb_V_R, TabLangCur(261))
        MestoolTip.SetToolTip(Lab_nb_V_B, TabLangCur(261))

        ' Only the first 28 characters of the text are used for these tooltips.
        MestoolTip.SetToolTip(Lab_nb_FI_R, Mid(TabLangCur(262), 1, 28))
        MestoolTip.SetToolTip(Lab_nb_FI_B, Mid(TabLangCur(262), 1, 28))

        MestoolTip.SetToolTip(Lab_nb_PTS_R, TabLangCur(263))
        MestoolTip.SetToolTip(Lab_nb_PTS_B, TabLangCur(263))

        If b_Equipe Then
            MestoolTip.SetToolTip(Pict_FlagWin_Team, TabLangCur(150))
            MestoolTip.SetToolTip(But_OK_Team, TabLangCur(269))
            MestoolTip.SetToolTip(PictFLAG, TabLangCur(335))
        Else
            MestoolTip.SetToolTip(PictFLAG, TabLangCur(150))
        End If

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

        MestoolTip.SetToolTip(PictureBox1, TabLangCur(149)) ' Quitter

        MestoolTip.SetToolTip(LabelNoMatch, TabLangCur(151))

        MestoolTip.SetToolTip(Label36, TabLangCur(152))
        MestoolTip.SetToolTip(Label38, TabLangCur(153))

        MestoolTip.SetToolTip(LabelMainChronoStick, TabLangCur(154))

        MestoolTip.SetToolTip(PictureBox3, TabLangCur(155))
        MestoolTip.SetToolTip(PictureBox4, TabLangCur(156))

        MestoolTip.SetToolTip(LabNameRed, TabLangCur(157))
        MestoolTip.SetToolTip(LabNameBlue, TabLangCur(157))

        MestoolTip.SetToolTip(LabIpponREDPart1, "Ippon 2pts Part 1.")
        MestoolTip.SetToolTip(LabIpponREDPart2, "Ippon 2pts Part 2.")

        MestoolTip.SetToolTip(LabIppon2PTSREDPart3, "Ippon 2pts Part 3.")
        MestoolTip.SetToolTip(LabIppon3PTSREDPart3, "Ippon 3pts Part 3.")

        '****************************************** BLUE **********************
        MestoolTip.SetToolTip(LabIpponBLUEPart1, "Ippon 2pts Part 1.")
        MestoolTip.SetToolTip(LabIpponBLUEPart2, "Ippon 2pts Part 2.")

        MestoolTip.SetToolTip(LabIppon2PTSBLUEPart3, "Ippon 2pts Part 3.")
        MestoolTip.SetToolTip(LabIppon3PTSBLUEPart3, "Ippon 3pts Part 3.")

        '**********************************************************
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

        MestoolTip.SetToolTip(PictureBoxChrono, TabLangCur(317))

        ' Panel1 sits 60 scaled pixels to the left of the red points label. Its Top here is only
        ' provisional, because it is set again further down from the name labels.
        Panel1.Left = LabPTSRED.Left - Panel1.Width - 60 * RatioLargeur
        Panel1.Top = Me.Height / 2 - Panel1.Height / 2

        ' The red column stacks downward from the red name: points label, then the chui markers,
        ' then the IP markers under the first chui marker.
        LabPTSRED.Top = LabNameRed.Top

        LabTémoinRedChui1.Top = LabPTSRED.Top + LabPTSRED.Height
        LabTémoinRedChui2.Top = LabPTSRED.Top + LabPTSRED.Height

        LabTémoinRedIP1.Top = LabTémoinRedChui1.Top + LabTémoinRedChui1.Height
        LabTémoinRedIP2.Top = LabTémoinRedChui1.Top + LabTémoinRedChui1.Height
        LabTémoinRedIP3.Top = LabTémoinRedChui1.Top + LabTémoinRedChui1.Height

        ' The blue column stacks upward. Shifting by the height difference aligns the bottom of
        ' the points label with the bottom of the blue name, and the chui and then IP markers go
        ' above it.
        delta = LabPTSBLUE.Height - LabNameBlue.Height
        LabPTSBLUE.Top = LabNameBlue.Top - delta

        LabTémoinBlueChui1.Top = LabPTSBLUE.Top - LabTémoinBlueChui1.Height
        LabTémoinBlueChui2.Top = LabPTSBLUE.Top - LabTémoinBlueChui2.Height
        LabTémoinBlueIP1.Top = LabTémoinBlueChui1.Top - LabTémoinBlueIP1.Height
        LabTémoinBlueIP2.Top = LabTémoinBlueChui1.Top - LabTémoinBlueIP2.Height
        LabTémoinBlueIP3.Top = LabTémoinBlueChui1.Top - LabTémoinBlueIP3.Height

        ' Positionne le chrono au centre
        taill_ecran = PictFLAG.Left + PictFLAG.Width
        wLeftPavé = Panel1.Left + taill_ecran

        LabChronoMAIN.Left = (wLeftPavé / 2) - LabChronoMAIN.Width / 2

        LabNomCat.Left = (wLeftPavé / 2) - LabNomCat.Width / 2

        ' CHRONOS IMMOB RED ET BLUE
        wLeftImmobRED = Math.Abs(Label46.Width / 2 - Panel1.Width / 2)

        Label46.Left = Panel1.Left - wLeftImmobRED
        Label47.Left = Panel1.Left - wLeftImmobRED

        LabChronoImmobRED.Left = Panel1.Left - wLeftImmobRED
        LabChronoImmobBLUE.Left = Panel1.Left - wLeftImmobRED

        '**** Repositionne le panel 1
        i = (LabNameBlue.Top - LabNameRed.Height - LabNameRed.Top) / 2

        Panel1.Top = LabNameBlue.Top - i - Panel1.Height / 2

        LabValImmobB.Left = LabChronoImmobBLUE.Left + LabChronoImmobBLUE.Width
        LabValImmobR.Left = LabChronoImmobRED.Left + LabChronoImmobRED.Width

        ' Each immobilisation value label sits just right of its chrono and is centred on the
        ' chrono's vertical middle.
        LabValImmobB.Top = LabChronoImmobBLUE.Top + LabChronoImmobBLUE.Height / 2 - LabValImmobB.Height / 2

        LabValImmobR.Top = LabChronoImmobRED.Top + LabChronoImmobRED.Height / 2 - LabValImmobR.Height / 2

        ' The red medical chrono sits just under the red flag, with its cross image to its left,
        ' centred on the chrono's vertical middle. Both crosses use the red flag's left edge.
        dél_gauche_Immob = PicturePaysRouge.Top + PicturePaysRouge.Height + LabChronoMedRED.Height / 2
        wLeftMedRED = PicturePaysRouge.Left
        milieuNom = LabNameRed.Left + LabNameRed.Width / 2

        PictCroixMedRED.Top = dél_gauche_Immob - PictCroixMedRED.Height / 2
        PictCroixMedRED.Left = wLeftMedRED

        LabChronoMedRED.Top = PicturePaysRouge.Top + PicturePaysRouge.Height
        LabChronoMedRED.Left = wLeftMedRED + PictCroixMedRED.Width

        ' The blue medical chrono mirrors the red one above the blue flag, so its bottom touches
        ' the flag's top.
        dél_gauche_Immob = PicturePaysBlanc.Top - LabChronoMedBLUE.Height / 2
        milieuNom = LabNameRed.Left + LabNameRed.Width / 2

        PictCroixMedBLUE.Top = dél_gauche_Immob - PictCroixMedBLUE.Height / 2
        PictCroixMedBLUE.Left = wLeftMedRED

        LabChronoMedBLUE.Top = PicturePaysBlanc.Top - LabChronoMedBLUE.Height

        LabChronoMedBLUE.Left = wLeftMedRED + PictCroixMedBLUE.Width

        ' These saved sizes, fonts and positions must be read after the positioning above; read
        ' earlier, they would hold the designer layout.
        SaveChronoRedWidth = LabChronoMedRED.Width
        SaveChronoRedHeight = LabChronoMedRED.Height
        SaveChronoRedFont = LabChronoMedRED.Font
        SaveChronoRedLeft = LabChronoMedRED.Left
        SaveChronoRedTop = LabChronoMedRED.Top

        SaveChronoBlueWidth = LabChronoMedBLUE.Width
        SaveChronoBlueHeight = LabChronoMedBLUE.Height
        SaveChronoBlueFont = LabChronoMedBLUE.Font
        SaveChronoBlueLeft = LabChronoMedBLUE.Left
        SaveChronoBlueTop = LabChronoMedBLUE.Top

        LabNameRed.BackColor = coulBackRed
        LabNameRed.ForeColor = coulForeRed

        LabNameBlue.BackColor = coulBackBlue
        LabNameBlue.ForeColor = coulForeBlue

        LabPTSRED.BackColor = coulBackRed
        LabPTSRED.ForeColor = coulForeRed

        LabPTSBLUE.BackColor = coulBackBlue
        LabPTSBLUE.ForeColor = coulForeBlue

        ' The quit label matches Panel1's width and sits directly under it, and the team OK button
        ' later takes the same Top.
        LabQuit.Width = Panel1.Width

        LabQuit.Left = Panel1.Left
        LabQuit.Top = Panel1.Top + Panel1.Height

        ' Bringing the finals banner to the front keeps it above any control it overlaps.
        LabFinale.BringToFront()

        PictureBoxChrono.Left = LabAnnule.Left + (LabAnnule.Width - PictureBoxChrono.Width) / 2
        PictureBoxChrono.Top = LabAnnule.Top + LabAnnule.Height + 2

        ' PanelTeam sits right above the main chrono. It goes flush left on screens up to 1024
        ' pixels wide and is centred on the category label on wider ones.
        PanelTeam.Top = LabChronoMAIN.Top - PanelTeam.Height

        If ResX <= 1024 Then
            PanelTeam.Left = 0
        Else
            Centre_Ctlx_sur_Ctlmod(PanelTeam, LabNomCat)
        End If

        PanelTeam.Visible = b_Equipe

        But_OK_Team.Width = LabelNoMatch.Width
        But_OK_Team.Left = LabelNoMatch.Left
        But_OK_Team.Top = LabQuit.Top
        ' The finals banner and the winner banner share the category label's row.
        LabFinale.Top = LabNomCat.Top
        LabBannièreWinner.Top = LabNomCat.Top

        ' The timers are reset once the layout is final.
        réinitTimeMain()
        réinitTimeMED()

    End Sub

End Class
