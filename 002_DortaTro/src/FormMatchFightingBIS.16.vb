Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    Private Sub Finalise_Result_Team(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Sender is an Object, so this call is late-bound. Control.MouseButtons reports the
        ' buttons held at this moment, not e.Button, so this relies on running while the press is
        ' still down.
        Select Case sender.MouseButtons()
            Case MouseButtons.Left
                ' The flags start at "H" (no winner) so a value from an earlier click never
                ' survives the early exit below.
                WinVict = "H"
                WinFull = "H"
                WinPts = "H"
                'Result
                Dim chUSER = Split(PanelTeam.Tag, "-")
                ' 8 = Vict BLUE
                ' 9 = Full BLUE
                'W10 = Pts BLUE
                ' 12 = Vict RED
                ' 13 = Full RED
                'W14 = Pts RED
                If chUSER.length < 15 Then Exit Sub 'protection
                ' Qui est le Winner.
                Select Case True
                    ' Tag fields go through Val, so an empty or non-numeric field counts as 0.
                    ' Field 8 above field 12 gives "R" and below gives "B". Equal values give "H",
                    ' which defers the decision to the next criterion.
                    Case Val(chUSER(8)) > Val(chUSER(12))
                        WinVict = "R" ' W8 = Red  , High value is Winner.
                    Case Val(chUSER(8)) < Val(chUSER(12))
                        WinVict = "B" ' W8 = Blue , High value is Winner.
                    Case Else
                        WinVict = "H"
                End Select
                Select Case True
                    Case Val(chUSER(9)) > Val(chUSER(13))
                        WinFull = "R" ' W8 = Red  , High value is Winner.
                    Case Val(chUSER(9)) < Val(chUSER(13))
                        WinFull = "B" ' W8 = Blue , High value is Winner.
                    Case Else
                        WinFull = "H"
                End Select
                Select Case True
                    Case Val(chUSER(10)) > Val(chUSER(14))
                        WinPts = "R" ' W8 = Red  , High value is Winner.
                    Case Val(chUSER(10)) < Val(chUSER(14))
                        WinPts = "B" ' W8 = Blue , High value is Winner.
                    Case Else
                        WinPts = "H"
                End Select

                ' ordre de priorité :
                ' 1) Welinger-value(menu reglage) : le 1er a marquer un Welinger
                ' 2) Nombre de Violations
                ' 3) Full Ippon/Victoires.
                ' 4) Points si victoires (Devant CREAT).
                ' 5) Score actuel (Points acquis par le biais enchainements en fleches directionnelles (Nantes,Fuji,pyra...)).
                ' 6) Premier a obtenir un score ( Devant keikaku ).
                ' 7) Le tirage au sort.
                ' Note : Les Violations n ont pas de value ; un combattant +4 Violations est perdant, meme s il a ippon.
                ' Il suffit de décompter les V reçues par combat (voir avec FrmTAPIS l.5563) et c est fait... il faut inclure V dans le score Team
                ' 1er a obtenir le nb de victoires.

                'chEtoile=true=Gallant7 et 7+ ippons/min
                'chEtoile2=true=combat bonus par 3VictCons Welinger (à ajouter au nb de V+ nb de F).

                Select Case True   'on priviliegie le ROUGE
                    ' The decision cascades: victories first, then full ippons (fields 9/13), then
                    ' points (fields 10/14). A draw is declared only when all three pairs are
                    ' equal. Each flag holds a single value, so testing red first never overrides
                    ' a blue result.
                    Case WinVict = "R"
                        DonneVictTeamRed()
                        NomDuVainqueur = chSAVEnomCompletRED
                        NomDuPerdant = chSAVEnomCompletBLUE
                        ' Only a decision on victories recolours the current bout label. Decisions
                        ' on full ippons or points, and draws, leave it as it was.
                        Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(1) ' victoire ROUGE
                    Case WinVict = "B"
                        NomDuVainqueur = chSAVEnomCompletBLUE
                        NomDuPerdant = chSAVEnomCompletRED
                        DonneVictTeamBlue()
                        Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(2) ' victoire BLEUE
                    Case WinVict = "H"

                        Select Case True   'on priviliegie le ROUGE
                            Case WinFull = "R"
                                DonneVictTeamRedNBFI()
                                NomDuVainqueur = chSAVEnomCompletRED
                                NomDuPerdant = chSAVEnomCompletBLUE
                            Case WinFull = "B"
                                DonneVictTeamBlueNBFI()
                                NomDuVainqueur = chSAVEnomCompletBLUE
                                NomDuPerdant = chSAVEnomCompletRED
                            Case WinFull = "H"
                                Select Case True   'on priviliegie le ROUGE
                                    Case WinPts = "R"
                                        DonneVictTeamRedNBPTS()
                                        NomDuVainqueur = chSAVEnomCompletRED
                                        NomDuPerdant = chSAVEnomCompletBLUE
                                    Case WinPts = "B"
                                        DonneVictTeamBlueNBPTS()
                                        NomDuVainqueur = chSAVEnomCompletBLUE
                                        NomDuPerdant = chSAVEnomCompletRED
                                    Case WinPts = "H"
                                        DonneTeamEgalité()
                                        NomDuVainqueur = "Hikiwake"
                                        NomDuPerdant = "Hikiwake"
                                End Select
                        End Select
                End Select

                ' The team result is read as two numbers around a slash. The text left of it is
                ' stored as the winner's points and the text right of it as the loser's, so "4/3"
                ' gives 4 and 3 whichever side won.
                LabResult.Text = Lab_Resul_Team.Text
                PointsDuVainqueur = ScoreGauche_Team(Lab_Resul_Team.Text)
                PointsDuPerdant = ScoreDroite_Team(Lab_Resul_Team.Text)

            Case MouseButtons.Right
                LabBannièreWinner.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' InStr is 1-based and returns 0 when there is no slash. The length then becomes -1 and Mid$
    ''' throws ArgumentException. For example, "4/3" gives "4".
    ''' </summary>
    Public Function ScoreGauche_Team(ByVal chg As String) As String ' retourne le score de gauche ex: 2
        Return Mid$(chg, 1, InStr(chg, "/") - 1)
    End Function

    ''' <summary>
    ''' With no slash, InStr returns 0 and the whole string comes back. For example, "4/3" gives
    ''' "3".
    ''' </summary>
    Public Function ScoreDroite_Team(ByVal chg As String) As String ' retourne le score de droite
        Return Mid$(chg, InStr(chg, "/") + 1)
    End Function

    Private Sub Pict_FlagWin_Team_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pict_FlagWin_Team.MouseDown
        ' Finalise_Result_Team checks the button itself, so a right click also hides the banner
        ' there. The victory count labels are refreshed only after it returns, so a banner built
        ' inside it shows the counts from before this click.
        ShowVainqueur()
        'Action VICTOIRE SIMPLE IPPON/WAZARI:
        Finalise_Result_Team(sender, e)
        Select Case sender.MouseButtons()
            Case MouseButtons.Left
                ShowVainqueur()
                Lab_nb_V_R.Text = nb_Vict_R()
                Lab_nb_V_B.Text = nb_Vict_B()
                LabResult.Text = Lab_Resul_Team.Text
            Case MouseButtons.Right
                LabBannièreWinner.Visible = False 'on fait disparaitre le winner uniquement.
        End Select
        Mise_à_jour_de_PanelTeam_Tag()
    End Sub

    ''' <summary>
    ''' Yellow marks the bout in progress. The first yellow label from Cbt1 to Cbt7 takes the colour
    ''' code (1 red, 2 blue, per the name). If no label is yellow, nothing changes.
    ''' </summary>
    Private Sub Met_le_bouton_jaune_à_coul_Gris0_Rouge1_Bleu2_Vert4(ByVal coul As Integer) ' met le bouton jaune à RED ou BLUE.
        Select Case True
            Case True = (Cbt1.BackColor = Color.Yellow)
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt1, coul)
            Case True = (Cbt2.BackColor = Color.Yellow)
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt2, coul)
            Case True = (Cbt3.BackColor = Color.Yellow)
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt3, coul)
            Case True = (Cbt4.BackColor = Color.Yellow)
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt4, coul)
            Case True = (Cbt5.BackColor = Color.Yellow)
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt5, coul)
            Case True = (Cbt6.BackColor = Color.Yellow)
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt6, coul)
            Case True = (Cbt7.BackColor = Color.Yellow)
                Met_Cbt_x_Gris0_Rouge1_Bleu_2_Jaune_3_Vert_4(Cbt7, coul)
        End Select
    End Sub
    '___________________________________________________________________________________
    Private Sub DonneVictTeamBlue()
        LabBannièreWinner.BackColor = Color.LightGreen
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        ' The winning side's count comes first, so blue 4 against red 3 reads "4/3".
        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & TabLangCur(163) & " " & Lab_nb_V_B.Text & "/" & Lab_nb_V_R.Text
        LabBannièreWinner.Visible = True '(le style des Bannieres Vsib/Invisible depend des reglages)
        LabBannièreWinner.BringToFront()
    End Sub
    Private Sub DonneVictTeamBlueNBPTS()
        LabBannièreWinner.BackColor = Color.LightGreen
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & TabLangCur(163) & " " & "+PTS"
        LabBannièreWinner.Visible = True '(le style des Bannieres Vsib/Invisible depend des reglages)
        LabBannièreWinner.BringToFront()
    End Sub
    Private Sub DonneVictTeamRed()
        LabBannièreWinner.BackColor = Color.LightGreen
        LabBannièreWinner.ForeColor = coulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & TabLangCur(162) & " " & Lab_nb_V_R.Text & "/" & Lab_nb_V_B.Text
        LabBannièreWinner.Visible = True '(le style des Bannieres Vsib/Invisible depend des reglages)
        LabBannièreWinner.BringToFront()
    End Sub
    Private Sub DonneVictTeamRedNBPTS()
        LabBannièreWinner.BackColor = Color.LightGreen
        LabBannièreWinner.ForeColor = coulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & TabLangCur(162) & " " & "+PTS"
        LabBannièreWinner.Visible = True '(le style des Bannieres Vsib/Invisible depend des reglages)
        LabBannièreWinner.BringToFront()
    End Sub
    Private Sub DonneVictTeamBlueNBFI()
        LabBannièreWinner.BackColor = Color.LightGreen
        LabBannièreWinner.ForeColor = coulCOMBATBLUE
        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & TabLangCur(163) & " " & "+FI "
        LabBannièreWinner.Visible = True '(le style des Bannieres Vsib/Invisible depend des reglages)
        LabBannièreWinner.BringToFront()
    End Sub
    Private Sub DonneVictTeamRedNBFI()
        LabBannièreWinner.BackColor = Color.LightGreen
        LabBannièreWinner.ForeColor = coulCOMBATRED
        LabBannièreWinner.Text = TabLangCur(56) & " TEAM " & TabLangCur(162) & " " & "+FI "
        LabBannièreWinner.Visible = True '(le style des Bannieres Vsib/Invisible depend des reglages)
        LabBannièreWinner.BringToFront()
    End Sub
    Private Sub DonneTeamEgalité()
        LabBannièreWinner.BackColor = Color.LightGreen
        LabBannièreWinner.ForeColor = Color.Black
        LabBannièreWinner.Text = TabLangCur(165)
        LabBannièreWinner.Visible = True '(le style des Bannieres Vsib/Invisible depend des reglages)
        LabBannièreWinner.BringToFront()
        ' A draw also shows Lab2minutes, and nothing in this class hides it again.
        Lab2minutes.Visible = True
    End Sub

    Private Sub LabelNoMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelNoMatch.Click
        ' This shows the raw dash-separated tag that the result fields are read from.
        MsgBox(PanelTeam.Tag)
    End Sub

    Private Sub But_OK_Team_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_OK_Team.Click
        Me.Close()
    End Sub

    Private Sub Lab_cat_team_show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_cat_team_show.Click
        Lab_cat_team_show.Visible = False
    End Sub

    Private Sub FaireClignoterFlagTeam()
        'logique : Un Timer 'delai 'une fois qu'il amorce le delai, il le fait à chaque Tick
        Timer2.Interval = 50  'pour 50 millisec
        ' Tag holds the tick count as an Object. Resetting it before each start makes every new
        ' blink run the full 30 ticks.
        Timer2.Tag = 0
        Timer2.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'logique : Un Timer 'delai 'une fois qu'il amorce le delai, il le fait à chaque Tick
        'ici le code est executé à chaque Tick Timer
        Pict_FlagWin_Team.Visible = Not (Pict_FlagWin_Team.Visible)
        Timer2.Tag += 1
        ' 30 ticks of 50 ms is about 1.5 s, or 15 on/off cycles. Setting Visible to True leaves
        ' the flag shown whatever state the toggling stopped in.
        If Timer2.Tag = 30 Then 'On finit par le stopper pour pas qu il tourne à l infini.
            Timer2.Stop()
            Pict_FlagWin_Team.Visible = True 'On se laisse le final Visible
        End If
    End Sub

End Class
