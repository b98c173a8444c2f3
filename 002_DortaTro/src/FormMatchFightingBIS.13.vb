' Handles the options, rest-timer and two-minute labels of the match form and keeps the team
' scoreboard of seven match buttons, Cbt1 to Cbt7. Each button's state is held only in its
' BackColor: red or royal blue for the side that won that match, yellow for the match in progress,
' green, or dark gray for unplayed. The team result is passed around as a dash-separated string
' such as "G-G-G-G-G-G-G-R-0-0-0-B-0-0-0-H". In that string, fields 0 to 6 are button letters,
' field 7 "R" is followed by three red counters, field 11 "B" is followed by three blue counters,
' and a last field closes it. Met_Result_Team_dans_Panel_Team_Tag reads the colors back into
' letters and writes this string into PanelTeam.Tag, while Affiche_ResultTeam and
' Met_Coul_et_Pts_De_TickResulTeam parse it back onto the buttons and labels, so the
' letter-to-color mappings on both sides have to agree.
Imports System.Runtime.InteropServices 'Pour API
Imports System.Drawing.Color
Imports System.Drawing
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Media.SoundPlayer 'sons WAV
Imports System.Timers
Imports DortaTro.ModInit
Imports DortaTro.ModIpponPC
Imports DortaTro.ModSoundsAndDoigts
Imports DortaTro.ModOptions
Imports DortaTro.ModLangages
Imports DortaTro.ModSaveOptsAndFils
Imports DortaTro.ModuleAffichage
Imports DortaTro.MainFightB1
Imports DortaTro.MainFightB2
Imports DortaTro.FormGraphComptesPointsBIS.Form1
Imports System.Text.RegularExpressions
Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    'Les Sub qui sont partagées avec FormMatchFighting  :
    Private Sub LabelOptions_Click(sender As System.Object, e As System.EventArgs) Handles LabelOptions.Click
        ' The options dialog opens only when the main, immobilisation, medical and scrolling-text
        ' timers are all stopped; a click while any of them runs falls into the empty branch and
        ' does nothing.
        If MainTimer.Enabled = True _
            OrElse ImmobRougeTimer.Enabled = True _
            OrElse ImmobBlueTimer.Enabled = True _
            OrElse MedicRedTimer.Enabled = True _
            OrElse MedicBlueTimer.Enabled = True _
            OrElse TexteDéfileTexteFinales.Enabled = True Then

        Else
            If MainTimer.Enabled = True Then
                MainTimer.Stop()
            End If
            If ImmobRougeTimer.Enabled = True Then ImmobRougeTimer.Stop()
            If ImmobBlueTimer.Enabled = True Then ImmobBlueTimer.Stop()
            If MedicRedTimer.Enabled = True Then MedicRedTimer.Stop()
            If MedicBlueTimer.Enabled = True Then MedicBlueTimer.Stop()

            ' The dialog is modal, so the lines below run only after it closes and read b_Equipe
            ' and the Team_cat_ fields at that moment.
            Dim FormOptionsFight_ÀDéfinir As New FormOptionsFight
            FormOptionsFight_ÀDéfinir.ShowDialog()
            FormOptionsFight_ÀDéfinir.Dispose()

            ' Team mode shows the team panel and its confirm button and hides the quit label;
            ' individual mode does the reverse.
            If b_Equipe = True Then
                PanelTeam.Visible = True
                LabQuit.Visible = False
                But_OK_Team.Visible = True
            Else
                But_OK_Team.Visible = False
                LabQuit.Visible = True
                PanelTeam.Visible = False
            End If


            If b_Equipe = True Then
                ' In team mode text 150 moves to Pict_FlagWin_Team and PictFLAG gets text 335
                ' instead.
                MestoolTip.SetToolTip(Pict_FlagWin_Team, TabLangCur(150)) 'Drapeau pour compétiteur : 
                MestoolTip.SetToolTip(But_OK_Team, TabLangCur(269)) 'valider
                MestoolTip.SetToolTip(PictFLAG, TabLangCur(335)) 'Drapeau déroulant modifiable (pour changer compétiteur)

            Else
                MestoolTip.SetToolTip(PictFLAG, TabLangCur(150)) 'Drapeau pour compétiteur :
            End If

            MestoolTip.SetToolTip(Cbt1, ("Match 1  " & Team_cat_1))
            MestoolTip.SetToolTip(Cbt2, ("Match 2  " & Team_cat_2))
            MestoolTip.SetToolTip(Cbt3, ("Match 3  " & Team_cat_3))
            MestoolTip.SetToolTip(Cbt4, ("Match 4  " & Team_cat_4))
            MestoolTip.SetToolTip(Cbt5, ("Match 5  " & Team_cat_5))
            MestoolTip.SetToolTip(Cbt6, ("Match 6  " & Team_cat_6))
            MestoolTip.SetToolTip(Cbt7, ("Match 7  " & Team_cat_7))


            ' The main clock is reset to the full fight duration, formatted by intSStoMSSch, and
            ' drawn in coulFond while stopped.
            LabChronoMAIN.Text = intSStoMSSch(FightTempsCombat)
            ChronoMainStoppé = True
            LabChronoMAIN.ForeColor = coulFond
            ' Removing the handler before adding it keeps exactly one OnTimedEventMain
            ' subscription; otherwise each visit to the options would add another and every
            ' elapsed second would run the handler several times.
            RemoveHandler MainTimer.Elapsed, AddressOf Me.OnTimedEventMain
            AddHandler MainTimer.Elapsed, AddressOf Me.OnTimedEventMain 'ajout liste abonnés
            ' One tick per second; the timer is left disabled so counting waits for an explicit
            ' start.
            MainTimer.Interval = 1000 'interval 1 sec (temps exprimé en millisecondes : 1000 = 1 seconde !)
            MainTimer.Enabled = False 'ne rien faire dès que 1 sec écoulée
            Me.Refresh()
        End If
    End Sub

    Private Sub PictureBoxChrono_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxChrono.Click
        ' TempsReposAprèsHikiwake holds 60 only while the modal FormMinuterie is open and goes
        ' back to 0 once it closes.
        TempsReposAprèsHikiwake = 60
        Dim ÀDéfinirFIGHT As New FormMinuterie
        ÀDéfinirFIGHT.ShowDialog()
        ÀDéfinirFIGHT.Dispose()
        TempsReposAprèsHikiwake = 0

    End Sub


    Private Sub Lab2minutes_Click(sender As System.Object, e As System.EventArgs) Handles Lab2minutes.Click

        ' Resets the main clock through réinitTimeMain2Min, then hides this label and the winner
        ' banner.
        réinitTimeMain2Min()
        Lab2minutes.Visible = False
        LabBannièreWinner.Visible = False
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'ÉQUIPE
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''


    'Commencent par "Met_"
    ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub IniatiseFeuilleDeMatch_Team()
        ' DefaultButton2 makes No the default, so pressing Enter keeps the sheet; only an explicit
        ' Yes calls SauveAvantClear.
        If MsgBox(TabLangCur(334), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then
            SauveAvantClear()
        End If
    End Sub

    ''' <summary>
    ''' True when at least one of the seven match buttons is yellow, the color given to the match in
    ''' progress.
    ''' </summary>
    Private Function Is_Bouton_Cbtx_Allumé() As Boolean
        Dim IsCbtAllumé As Boolean = False
        ' Or evaluates all seven comparisons; the result is the same as OrElse because none of
        ' them has side effects.
        IsCbtAllumé = Cbt1.BackColor = Color.Yellow Or Cbt2.BackColor = Color.Yellow Or Cbt3.BackColor = Color.Yellow _
            Or Cbt4.BackColor = Color.Yellow Or Cbt5.BackColor = Color.Yellow Or Cbt6.BackColor = Color.Yellow _
            Or Cbt7.BackColor = Color.Yellow

        Return IsCbtAllumé

    End Function

    'renvoie une couleur à partir de son letre initiale R, G, Y ou B
    Private Function coul_de_str_RBGY(ByVal RBGY As String) As Color

        ' Reverse of str_Coul_R_B_G_Y_V_de_Ctl for R, B, G and Y; any other letter, "V" included,
        ' comes back as DarkGray.
        Select Case RBGY
            Case "R"
                Return Color.Red
            Case "B"
                Return Color.RoyalBlue
            Case "G"
                Return Color.DarkGray
            Case "Y"
                Return Color.Yellow
            Case Else
                Return Color.DarkGray

        End Select
    End Function

    'Traduit chaine provenant Tick("Résultats Team") en couleurs
    Private Sub Met_Coul_et_Pts_De_TickResulTeam(ByVal TickResulTeam As String)
        ' Split gives a string array; in the sixteen-field layout, indexes 7 and 11 hold the "R"
        ' and "B" markers and are skipped, and index 15 is not read.
        Dim Teamff

        Teamff = Split(TickResulTeam, "-")

        ' Only BackColor is set here, so text colors stay as they were, unlike Affiche_ResultTeam,
        ' which also sets ForeColor.
        Cbt1.BackColor = coul_de_str_RBGY(Teamff(0))
        Cbt2.BackColor = coul_de_str_RBGY(Teamff(1))
        Cbt3.BackColor = coul_de_str_RBGY(Teamff(2))
        Cbt4.BackColor = coul_de_str_RBGY(Teamff(3))
        Cbt5.BackColor = coul_de_str_RBGY(Teamff(4))
        Cbt6.BackColor = coul_de_str_RBGY(Teamff(5))
        Cbt7.BackColor = coul_de_str_RBGY(Teamff(6))

        ' Red counters come from fields 8 to 10, so "...-R-3-1-9-B-..." shows 3, 1 and 9; a string
        ' with fewer than fifteen fields makes these indexes throw.
        Lab_nb_V_R.Text = Teamff(8)
        Lab_nb_FI_R.Text = Teamff(9)
        Lab_nb_PTS_R.Text = Teamff(10)

        Lab_nb_V_B.Text = Teamff(12)
        Lab_nb_FI_B.Text = Teamff(13)
        Lab_nb_PTS_B.Text = Teamff(14)

    End Sub

    ''' <summary>
    ''' Turns a button's BackColor into its one-letter code for the Tag string; Color equality also
    ''' compares the named-color identity, so only colors set through properties such as Color.Red
    ''' match, and anything else reads as "G".
    ''' </summary>
    Private Function str_Coul_R_B_G_Y_V_de_Ctl(ByVal Ctl As Control) As String
        Dim txt As String

        Select Case Ctl.BackColor
            Case Color.Red
                txt = "R"
            Case Color.RoyalBlue
                txt = "B"
            Case Color.DarkGray
                txt = "G"
            Case Color.Yellow
                txt = "Y"
            Case Color.Green
                txt = "V"
            Case Else
                txt = "G"
        End Select

        Return txt
    End Function

    'AFFICHE COULEURS DANS CBTx L'Equipe gagnante
    Private Sub Affiche_ResultTeam(ByVal ResulTeam As String)


        ' Strings of 15 characters or fewer, such as the short form, are ignored and leave the
        ' buttons, labels and Tag unchanged; the full sixteen-field form is 31 characters long.
        Dim teamf 'Les 7 Cbt colorés (G, R, B, Y, V) et les résultats en nb de manches
        ' teamf() = "G-G-G-G-G-G-G-R-0-0-0-B-0-0-0-H" :

        If Len(Trim(ResulTeam)) > 15 Then    '"G-G-G-G-G-G-G-H" : longueur = 15

            teamf = Split(ResulTeam, "-")


            ' Each letter sets both the background and the text color, so a saved "V" comes back
            ' green and a saved "Y" comes back yellow.
            Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(Cbt1, teamf(0))
            Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(Cbt2, teamf(1))
            Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(Cbt3, teamf(2))
            Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(Cbt4, teamf(3))
            Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(Cbt5, teamf(4))
            Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(Cbt6, teamf(5))
            Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(Cbt7, teamf(6))


            ' Counter fields follow the layout written by Met_Result_Team_dans_Panel_Team_Tag:
            ' fields 8 to 10 for red and 12 to 14 for blue.
            Lab_nb_V_R.Text = teamf(8)
            Lab_nb_FI_R.Text = teamf(9)
            Lab_nb_PTS_R.Text = teamf(10)

            Lab_nb_V_B.Text = teamf(12)
            Lab_nb_FI_B.Text = teamf(13)
            Lab_nb_PTS_B.Text = teamf(14)

            ' Storing the accepted string keeps PanelTeam.Tag matched to what the buttons now
            ' display.
            PanelTeam.Tag = ResulTeam

        End If

    End Sub

    'colorie le Contrôle en fonction de la lettre renseignée dans le tableau teamf() :  
    Private Sub Met_Cbt_x_Gris_strG_Rouge_strR_Bleu_strB_Jaune_strY_Vert_strV(ByVal Cbt As Control, ByVal coul As String)
        ' White text goes on red and blue, black text on yellow, green and gray; unknown letters
        ' give gray.
        Select Case coul
            Case "R"
                Cbt.BackColor = Color.Red
                Cbt.ForeColor = Color.White
            Case "B"
                Cbt.BackColor = Color.RoyalBlue
                Cbt.ForeColor = Color.White
            Case "Y"
                Cbt.BackColor = Color.Yellow
                Cbt.ForeColor = Color.Black
            Case "V"
                Cbt.BackColor = Color.Green
                Cbt.ForeColor = Color.Black
            Case Else
                Cbt.BackColor = Color.DarkGray
                Cbt.ForeColor = Color.Black
        End Select
    End Sub


    'colorie le Contrôle en fonction du chiffre renseigné :  
    Private Sub Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(ByVal Cbt As Control, ByVal coul As Integer)

        ' Numeric form used for resets and clicks: 1 gives red, 2 royal blue and 3 yellow, while
        ' 0, 4 or any other value gives gray, so green cannot be set this way.
        Select Case coul
            Case 1
                Cbt.BackColor = Color.Red
                Cbt.ForeColor = Color.White
            Case 2
                Cbt.BackColor = Color.RoyalBlue
                Cbt.ForeColor = Color.White
            Case 3
                Cbt.BackColor = Color.Yellow
                Cbt.ForeColor = Color.Black
            Case Else
                Cbt.BackColor = Color.DarkGray
                Cbt.ForeColor = Color.Black
        End Select

    End Sub


    'Commencent par "Réinit_"
    ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub Réinit_couleurs_Cbt()

        ' Code 0 falls to the gray branch and marks every match as unplayed.
        Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt1, 0)
        Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt2, 0)
        Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt3, 0)
        Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt4, 0)
        Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt5, 0)
        Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt6, 0)
        Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt7, 0)

    End Sub

    Private Sub réinitTeam()
        ' Clears the three red and three blue flags; Cbt1_MouseDown calls this first when a new
        ' match is chosen.
        boolIpponREDpart1 = False
        boolIpponREDpart2 = False
        boolIpponREDpart3 = False
        boolIpponBLUEpart1 = False
        boolIpponBLUEpart2 = False
        boolIpponBLUEpart3 = False
    End Sub


    ''' <summary>
    ''' One handler serves all seven match buttons; sender tells which was pressed, and
    ''' ctrl_en_cours keeps it for use elsewhere.
    ''' </summary>
    Private Sub Cbt1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cbt1.MouseDown, Cbt2.MouseDown, Cbt3.MouseDown, Cbt4.MouseDown, Cbt5.MouseDown, Cbt6.MouseDown, Cbt7.MouseDown
        ctrl_en_cours = sender

        Dim catégo As Object
        ' The finals label and winner banner are hidden on any press of a match button, even if
        ' the dialog below is then refused.
        If LabFinale.Visible = True Or LabBannièreWinner.Visible = True Then
            LabFinale.Visible = False
            LabBannièreWinner.Visible = False
        End If


        'AVERTISSEMENT : change feuille de match
        'allumer Control   Cbtx
        'et afficher Catégories centrées dans le PanelTeam
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                ' While is_BoutonJauneActif returns True, a left click only shows message 336,
                ' flashes the team flag and leaves the sheet untouched.
                If is_BoutonJauneActif() = True Then
                    MsgBox(TabLangCur(336))
                    FaireClignoterFlagTeam()
                    Exit Sub
                End If

                ' After a Yes, the steps run in this order: clear the ippon flags, reset the main
                ' and both medical clocks, save through SauveAvantClear, then turn the clicked
                ' button yellow as the current match.
                If MsgBox(TabLangCur(334), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Attention") = MsgBoxResult.Yes Then

                    réinitTeam()

                    réinitTimeMain()

                    Réinit_LabChronoMedBLUE()
                    Réinit_LabChronoMedRED()

                    SauveAvantClear()
                    Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(sender, 3)

                    ' The category appears in 140-point bold green text brought in front of other
                    ' controls, picked by comparing the sender's Name with "Cbt1" to "Cbt7".
                    Lab_cat_team_show.Font = New Font("Microsoft Sans Serif", 140, FontStyle.Bold)
                    Lab_cat_team_show.ForeColor = Color.Green
                    Lab_cat_team_show.BringToFront()
                    catégo = sender.name
                    If catégo = "Cbt1" Then
                        Lab_cat_team_show.Text = Team_cat_1
                        Lab_cat_team_show.Visible = True
                    ElseIf catégo = "Cbt2" Then
                        Lab_cat_team_show.Text = Team_cat_2
                        Lab_cat_team_show.Visible = True
                    ElseIf catégo = "Cbt3" Then
                        Lab_cat_team_show.Text = Team_cat_3
                        Lab_cat_team_show.Visible = True
                    ElseIf catégo = "Cbt4" Then
                        Lab_cat_team_show.Text = Team_cat_4
                        Lab_cat_team_show.Visible = True
                    ElseIf catégo = "Cbt5" Then
                        Lab_cat_team_show.Text = Team_cat_5
                        Lab_cat_team_show.Visible = True
                    ElseIf catégo = "Cbt6" Then
                        Lab_cat_team_show.Text = Team_cat_6
                        Lab_cat_team_show.Visible = True
                    ElseIf catégo = "Cbt7" Then
                        Lab_cat_team_show.Text = Team_cat_7
                        Lab_cat_team_show.Visible = True
                    End If


                    ' The label is placed relative to PanelTeam only after its text is set.
                    Met_Ctrlx_en_dessous_de_Ctlmod_Et_Centré(Lab_cat_team_show, PanelTeam)
                End If


            Case Windows.Forms.MouseButtons.Right
                ' A right click clears only that one button to gray after confirmation; the
                ' counters and Tag are left as they are.
                If MsgBox("Efface ?", MsgBoxStyle.YesNo, "Attention") = MsgBoxResult.Yes Then
                    Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(sender, 0)
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Puts the team sheet back to zero: counters to "0", Tag to the sixteen-field string with all
    ''' seven buttons "G", and button colors to gray, so the display and the Tag agree.
    ''' </summary>
    Private Sub Intialise_compteurs_Team()


        Lab_nb_V_R.Text = "0"
        Lab_nb_FI_R.Text = "0"
        Lab_nb_PTS_R.Text = "0"
        Lab_nb_V_B.Text = "0"
        Lab_nb_FI_B.Text = "0"
        Lab_nb_PTS_B.Text = "0"
        PanelTeam.Tag = "G-G-G-G-G-G-G-R-0-0-0-B-0-0-0-H"
        Réinit_couleurs_Cbt()

    End Sub

    ''' <summary>
    ''' Counts the buttons reading "R", so Cbt1 and Cbt4 red returns 2; yellow, green and gray
    ''' buttons count for neither side.
    ''' </summary>
    Private Function nb_Vict_R() As Integer
        Dim nbvictR As Integer = 0
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt1) = "R" Then nbvictR = nbvictR + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt2) = "R" Then nbvictR = nbvictR + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt3) = "R" Then nbvictR = nbvictR + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt4) = "R" Then nbvictR = nbvictR + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt5) = "R" Then nbvictR = nbvictR + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt6) = "R" Then nbvictR = nbvictR + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt7) = "R" Then nbvictR = nbvictR + 1

        Return nbvictR
    End Function
    ''' <summary>
    ''' Same count for "B" buttons, so nb_Vict_R plus nb_Vict_B is at most 7.
    ''' </summary>
    Private Function nb_Vict_B() As Integer
        Dim nbvictB As Integer = 0
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt1) = "B" Then nbvictB = nbvictB + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt2) = "B" Then nbvictB = nbvictB + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt3) = "B" Then nbvictB = nbvictB + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt4) = "B" Then nbvictB = nbvictB + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt5) = "B" Then nbvictB = nbvictB + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt6) = "B" Then nbvictB = nbvictB + 1
        If str_Coul_R_B_G_Y_V_de_Ctl(Cbt7) = "B" Then nbvictB = nbvictB + 1

        Return nbvictB
    End Function

    ''' <summary>
    ''' Builds the sixteen-field result from the current button colors and counter labels and stores
    ''' it in PanelTeam.Tag, in the layout Affiche_ResultTeam reads back.
    ''' </summary>
    Private Sub Met_Result_Team_dans_Panel_Team_Tag()
        Dim res As String
        Dim points As String
        'Tag de PanelTeam :
        ' génère le string "G-G-G-G-G-G-G-R-0-0-0-B-0-0-0-H" :
        res = str_Coul_R_B_G_Y_V_de_Ctl(Cbt1) & "-" & str_Coul_R_B_G_Y_V_de_Ctl(Cbt2) & "-" & str_Coul_R_B_G_Y_V_de_Ctl(Cbt3) & "-" _
                                & str_Coul_R_B_G_Y_V_de_Ctl(Cbt4) & "-" & str_Coul_R_B_G_Y_V_de_Ctl(Cbt5) & "-" & str_Coul_R_B_G_Y_V_de_Ctl(Cbt6) & "-" _
                                & str_Coul_R_B_G_Y_V_de_Ctl(Cbt7) & "-"

        ' With Cbt1 red, Cbt2 blue, the others gray, red labels 1, 0, 3 and blue labels 1, 0, 2,
        ' res is "R-B-G-G-G-G-G-" and this gives "R-1-0-3-B-1-0-2".
        points = "R-" & Lab_nb_V_R.Text & "-" & Lab_nb_FI_R.Text & "-" & Lab_nb_PTS_R.Text & "-B-" & Lab_nb_V_B.Text & "-" & Lab_nb_FI_B.Text & "-" _
                      & Lab_nb_PTS_B.Text

        ' res already ends with a dash, so it joins points with one separator, and WinActuel()
        ' supplies field 15 after the last dash.
        PanelTeam.Tag = res & points & "-" & WinActuel()

    End Sub


End Class
