' Runs a stage of two pools followed by three crossover matches. Each pool button opens a pool
' form chosen from a two-character code, and the pool results come back through shared globals to
' fill the crossover slots. Three clickable labels play the matches in a match form chosen by the
' discipline code in gTab(5), then write the winner, the score and the losers into text boxes.
' SauvePanel mirrors every change into gTab(266..279), and AffichePanelEnregistré reloads those
' slots on opening, so the panel survives closing and reopening. The pool buttons are coloured and
' given tooltips from the pool definitions in gTab(405) and gTab(406), and the panel can be
' printed as one report or pool by pool.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Microsoft.VisualBasic.PowerPacks.Vs
Public Class Form2PoulesBIS
    ''' <summary>
    ''' One ToolTip instance serves both print icons and both pool buttons; each SetToolTip call
    ''' replaces that control's earlier text, so the last call for a button wins.
    ''' </summary>
    Dim MestoolTip As New ToolTip
    Dim NomSavDuTroisième1 As String = ""
    Dim NomSavDuTroisième2 As String = ""

    ''Utilisés pour la gestion du tableau de résultats du TDF (ajout le 2 avril 2011)
    Protected Tab2DRresults(1, 5) As String


    ''' <summary>
    ''' Plays match 3 between the winners of match 1 (TextBox8, red) and match 2 (TextBox6, white).
    ''' The winner goes to TextBox5 and ranking box TextBox73, and the loser goes to ranking box
    ''' TextBox74.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' The stored sheet for this match number goes back into the working buffer before the
        ' match form opens. It is saved under the same number only after a match that was not
        ' cancelled.
        RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(3)
        NomduRouge = TextBox8.Text
        NomDuBlanc = TextBox6.Text
        NumMatch = "3"
        Lance_Match()
        ' A cancelled match resets the shared flag and leaves without touching any box, gTab slot
        ' or file. Without the reset, the next match would also be seen as cancelled.
        If MatchAnnulé Then MatchAnnulé = Not MatchAnnulé : Exit Sub
        SaveFeuilleDeMatchDeTABFINAL_noMatch(3)
        TextBox5.Text = NomDuVainqueur
        ' The score is kept as "winner points / loser points" in both Tag and Text; for example,
        ' 10 and 0 give "10 / 0".
        TextBox50.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
        TextBox50.Text = PointsDuVainqueur & " / " & PointsDuPerdant
        TextBox73.Text = NomDuVainqueur
        TextBox74.Text = NomDuPerdant
        ' The panel must be copied into gTab before SauvegardeDuFichierChp runs, or the file would
        ' be written with the previous values.
        SauvePanel()
        'Dans ce cas on sauve le tableau en cours (0) :
        SauvegardeDuFichierChp()
    End Sub

    ''' <summary>
    ''' Plays match 2, pool 2's entry in TextBox2 (red) against TextBox3 (white). The winner becomes
    ''' the white side of match 3 and the loser goes to ranking box TextBox76.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(2)
        NomduRouge = TextBox2.Text
        NomDuBlanc = TextBox3.Text
        NumMatch = "2"
        Lance_Match()
        If MatchAnnulé Then MatchAnnulé = Not MatchAnnulé : Exit Sub
        SaveFeuilleDeMatchDeTABFINAL_noMatch(2)
        TextBox6.Text = NomDuVainqueur
        TextBox51.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
        TextBox51.Text = PointsDuVainqueur & " / " & PointsDuPerdant
        TextBox76.Text = NomDuPerdant
        SauvePanel()
        'Dans ce cas on sauve le tableau en cours (0) :
        SauvegardeDuFichierChp()
    End Sub

    ''' <summary>
    ''' Plays match 1, pool 1's entry in TextBox1 (red) against TextBox4 (white). The winner becomes
    ''' the red side of match 3 and the loser goes to ranking box TextBox75.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(1)
        NomduRouge = TextBox1.Text
        NomDuBlanc = TextBox4.Text
        NumMatch = "1"
        Lance_Match()
        If MatchAnnulé Then MatchAnnulé = Not MatchAnnulé : Exit Sub
        SaveFeuilleDeMatchDeTABFINAL_noMatch(1)
        TextBox8.Text = NomDuVainqueur
        TextBox7.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
        TextBox7.Text = PointsDuVainqueur & " / " & PointsDuPerdant
        TextBox75.Text = NomDuPerdant
        SauvePanel()
        'Dans ce cas on sauve le tableau en cours (0) :
        SauvegardeDuFichierChp()
    End Sub
    ''' <summary>
    ''' Opens the pool 1 form, then puts pool 1's leader into TextBox1. Both white crossover slots
    ''' are refreshed from field 8 of the formatted definitions: TextBox3 from pool 1 in gTab(405)
    ''' and TextBox4 from pool 2 in gTab(406). Each pool's leader therefore faces an entry from the
    ''' other pool.
    ''' </summary>
    Private Sub ButPoule1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule1.Click
        ' If the button's Tag holds no known pool type, LancePoule returns at once and the boxes
        ' below are still refreshed from the current globals.
        LancePoule(ButPoule1.Tag, "1")
        Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        TextBox1.Text = strPremierDeLaPouleEnCours
        TextBox3.Text = TabFormaté(Split(gTab(405), "@"))(8)
        TextBox4.Text = TabFormaté(Split(gTab(406), "@"))(8)
        SauvePanel()
    End Sub

    ''' <summary>
    ''' Same as the pool 1 button, but the leader goes to TextBox2, which is the red side of match
    ''' 2.
    ''' </summary>
    Private Sub ButPoule2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule2.Click
        LancePoule(ButPoule2.Tag, "2")
        TextBox2.Text = strPremierDeLaPouleEnCours
        Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        TextBox3.Text = TabFormaté(Split(gTab(405), "@"))(8)
        TextBox4.Text = TabFormaté(Split(gTab(406), "@"))(8)
        SauvePanel()
    End Sub
    ''' <summary>
    ''' Maps a pool state of 0, 1 or 2 to green, orange or red on button 1 or 2; any other state or
    ''' button number leaves the colour as it is.
    ''' </summary>
    Private Sub ColoriePouleN(ByVal N As Integer)
        Select Case N
            Case 1
                Select Case EtatPoule1
                    Case 0
                        ButPoule1.BackColor = Color.Green
                    Case 1
                        ButPoule1.BackColor = Color.Orange
                    Case 2
                        ButPoule1.BackColor = Color.Red
                End Select
            Case 2
                Select Case EtatPoule2
                    Case 0
                        ButPoule2.BackColor = Color.Green
                    Case 1
                        ButPoule2.BackColor = Color.Orange
                    Case 2
                        ButPoule2.BackColor = Color.Red
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Closing saves the panel, copies the four ranking boxes into gTab(1500..1503) as well, and
    ''' writes the file. It then clears the Poule flag that Load set to True.
    ''' </summary>
    Private Sub Form2Poules_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SauvePanel()
        gTab(1500) = TextBox73.Text
        gTab(1501) = TextBox74.Text
        gTab(1502) = TextBox75.Text
        gTab(1503) = TextBox76.Text
        SauvegardeDuFichierChp()
        Poule = False
    End Sub

    ''' <summary>
    ''' Copies the fourteen panel boxes into fixed slots gTab(266..279). This mapping must match
    ''' AffichePanelEnregistré slot for slot, or a reopened panel would show values in the wrong
    ''' boxes.
    ''' </summary>
    Private Sub SauvePanel()
        gTab(266) = TextBox1.Text
        gTab(267) = TextBox2.Text
        gTab(268) = TextBox3.Text
        gTab(269) = TextBox4.Text
        gTab(270) = TextBox5.Text
        gTab(271) = TextBox6.Text
        gTab(272) = TextBox7.Text
        gTab(273) = TextBox8.Text
        gTab(274) = TextBox50.Text
        gTab(275) = TextBox51.Text
        gTab(276) = TextBox73.Text
        gTab(277) = TextBox74.Text
        gTab(278) = TextBox75.Text
        gTab(279) = TextBox76.Text
        ' When remote display is active, each save is also pushed out through
        ' FrmTempPublic2.BoutNetW.
        If RemoteActif Then
            FrmTempPublic2.BoutNetW()
        End If
    End Sub
    ''' <summary>
    ''' Reverse of SauvePanel: fills the same fourteen boxes from the same gTab slots.
    ''' </summary>
    Private Sub AffichePanelEnregistré()
        TextBox1.Text = gTab(266)
        TextBox2.Text = gTab(267)
        TextBox3.Text = gTab(268)
        TextBox4.Text = gTab(269)
        TextBox5.Text = gTab(270)
        TextBox6.Text = gTab(271)
        TextBox7.Text = gTab(272)
        TextBox8.Text = gTab(273)
        TextBox50.Text = gTab(274)
        TextBox51.Text = gTab(275)
        TextBox73.Text = gTab(276)
        TextBox74.Text = gTab(277)
        TextBox75.Text = gTab(278)
        TextBox76.Text = gTab(279)
    End Sub


    ''' <summary>
    ''' Escape closes the form; F9 opens the magnifier form when none is alive, or otherwise closes
    ''' and disposes the existing one.
    ''' </summary>
    Private Sub Form2PoulesBIS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    'afficher ici
                    frmloupe = New FormLoupe
                    ' ShowDialog blocks until the magnifier closes, and the instance is disposed
                    ' right after, so the next F9 creates a fresh one.
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    'fermer ici
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' The form is hidden while it is resized, the tooltips and labels are set, and the panel is
    ''' cleared and then refilled from gTab. The pool buttons get their types from the current
    ''' two-pool code before the tooltips and colours are computed.
    ''' </summary>
    Private Sub Form2Poules_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Poule = True
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()
        AjusteAffichageTabs(Me)
        Text = Text
        MestoolTip.AutoPopDelay = 20000
        MestoolTip.InitialDelay = 100
        MestoolTip.ReshowDelay = 50
        MestoolTip.ShowAlways = True
        MestoolTip.SetToolTip(Me.PictPrintIcon, TabLangCur(315))
        MestoolTip.SetToolTip(Me.PictPrintMulti, TabLangCur(316))
        LabClassement.Text = TabLangCur(52)
        LabVainqueur.Text = TabLangCur(56)

        ' Clears the text controls first so that a blank gTab slot leaves its box empty instead of
        ' keeping an old value.
        EffaceCTRLTEXTES(Me)
        AffichePanelEnregistré()
        ' TypTabDePoules is False only while ChargegTabresults fills Tab2DRresults; it is set back
        ' to True at once.
        TypTabDePoules = False
        ChargegTabresults(Tab2DRresults)
        TypTabDePoules = True
        ' The code holds one pool-form type per pool. For example, "35" gives pool 1 type "3" and
        ' pool 2 type "5". Any other length gives "0", and LancePoule ignores "0".
        If Len(strCodeDuTableauDePoulesEnCours) = 2 Then
            ButPoule1.Tag = Mid(strCodeDuTableauDePoulesEnCours, 1, 1)
            ButPoule2.Tag = Mid(strCodeDuTableauDePoulesEnCours, 2, 1)
        Else
            ButPoule1.Tag = "0"
            ButPoule2.Tag = "0"
        End If
        TextBox1.Focus()
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 0
        Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        ' Only a reload (Tag set to "loaded") shows the form from here; passing through Normal
        ' before Maximized forces the maximized layout to be applied again.
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Records which pool (1 or 2) is being played and opens the matching pool form as a modal
    ''' dialog. This form is hidden meanwhile and is shown maximized again once the pool form
    ''' closes.
    ''' </summary>
    Private Sub LancePoule(ByVal srtFrm As String, ByVal strNum As String)
        int_num_de_Poule_en_cours = CInt(strNum)
        Dim frmcur As Form
        Select Case srtFrm
            Case "2"
                frmcur = New FormIIspécial
            Case "3"
                frmcur = New Form3spécial
            Case "4"
                frmcur = New Form4spécial
            Case "5"
                frmcur = New Form5spécial
            Case "6"
                frmcur = New Form6spécial
            Case Else
                ' Unknown types leave without hiding the form, but int_num_de_Poule_en_cours has
                ' already been updated.
                Exit Sub
        End Select
        Me.Hide()
        frmcur.ShowDialog()
        frmcur.Dispose()
        Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Shows the match form for the discipline code in gTab(5) modally; the match form sets the
    ''' winner's name and both players' points. Any other code shows no form, and the winner keeps
    ''' its previous value.
    ''' </summary>
    Private Sub Lance_Match()
        Dim frmCur As Form
        Select Case gTab(5)
            Case 1          'JUDO
                frmCur = New Form()
                If Not boolJudoNouvRegle Then
                    frmCur = New FormMatchJUDO1024CLAV
                ElseIf Scoreboard_Judo_Clavier Then
                    frmCur = New FormMatchJUDO1024CLAV
                Else
                    frmCur = New FormMatchJUDO1024TER
                End If
                frmCur.ShowDialog()
                frmCur.Dispose()
            Case 2
                Dim FrmMatchDuoDéc As New FormMatchDuoDéc1024       'DEFINITION
                FrmMatchDuoDéc.ShowDialog()
                FrmMatchDuoDéc.Dispose()
            Case 3
                If ScoreboardFigth = "FR" Then
                    Dim FrmMatchFighting As New FormMatchFighting1024       'FIGHTING
                    FrmMatchFighting.ShowDialog()
                    FrmMatchFighting.Dispose()
                Else
                    Dim FrmMatchTriplette As New FormMatchFightingBIS       'TRIPLETTE
                    FrmMatchTriplette.ShowDialog()
                    FrmMatchTriplette.Dispose()
                End If
            Case 4
                Dim FrmMatchNewaza As New FormMatchNewaza1024           'newa-waza
                FrmMatchNewaza.ShowDialog()
                FrmMatchNewaza.Dispose()
        End Select

        ' The loser is worked out by name. If the winner equals the white name, the red one lost,
        ' and the other way round. If both names are equal, the white case is taken. If the winner
        ' matches neither name, NomDuPerdant keeps its previous value.
        Select Case NomDuVainqueur
            Case NomDuBlanc
                NomDuPerdant = NomduRouge
            Case NomduRouge
                NomDuPerdant = NomDuBlanc
        End Select

        TypTabDePoules = True
    End Sub

    ''' <summary>
    ''' Writes both pools' names into report items. A stored definition is split on "@": fields 1 to
    ''' 6 go to one block of items and fields 7 to 12 to another in a non-sequential order. Each
    ''' definition therefore needs at least 13 fields.
    ''' </summary>
    Private Sub Place_Les_Noms_Des_Poules(ByVal Rep As Object)
        Dim tabdechamps() As String
        If Not Trim(gTab(405)) = "" Then
            tabdechamps = Split(gTab(405), "@")
            MetChDansItem(tabdechamps(1), 28, Rep)
            MetChDansItem(tabdechamps(2), 29, Rep)
            MetChDansItem(tabdechamps(3), 30, Rep)
            MetChDansItem(tabdechamps(4), 31, Rep)
            MetChDansItem(tabdechamps(5), 32, Rep)
            MetChDansItem(tabdechamps(6), 39, Rep)

            MetChDansItem(tabdechamps(7), 15, Rep)
            MetChDansItem(tabdechamps(8), 14, Rep)
            MetChDansItem(tabdechamps(9), 16, Rep)
            MetChDansItem(tabdechamps(10), 13, Rep)
            MetChDansItem(tabdechamps(11), 17, Rep)
            MetChDansItem(tabdechamps(12), 38, Rep)
            Array.Clear(tabdechamps, 0, UBound(tabdechamps))
        Else
            ' With no stored definition for pool 1, the result items are blanked and the names
            ' come from the pool 1 draw, entries 1 to 6 in order.
            MetChDansItem("", 28, Rep)
            MetChDansItem("", 29, Rep)
            MetChDansItem("", 30, Rep)
            MetChDansItem("", 31, Rep)
            MetChDansItem("", 32, Rep)
            MetChDansItem("", 39, Rep)
            tabdechamps = arrayTabTirageDePouleN(1)
            MetChDansItem(tabdechamps(1), 13, Rep)
            MetChDansItem(tabdechamps(2), 14, Rep)
            MetChDansItem(tabdechamps(3), 15, Rep)
            MetChDansItem(tabdechamps(4), 16, Rep)
            MetChDansItem(tabdechamps(5), 17, Rep)
            MetChDansItem(tabdechamps(6), 38, Rep)
        End If
        ' Pool 2 follows the same pattern with its own item numbers, falling back to the pool 2
        ' draw when its definition is blank.
        If Not Trim(gTab(406)) = "" Then
            tabdechamps = Split(gTab(406), "@")
            MetChDansItem(tabdechamps(1), 33, Rep)
            MetChDansItem(tabdechamps(2), 34, Rep)
            MetChDansItem(tabdechamps(3), 35, Rep)
            MetChDansItem(tabdechamps(4), 36, Rep)
            MetChDansItem(tabdechamps(5), 37, Rep)
            MetChDansItem(tabdechamps(6), 41, Rep)

            MetChDansItem(tabdechamps(7), 20, Rep)
            MetChDansItem(tabdechamps(8), 19, Rep)
            MetChDansItem(tabdechamps(9), 21, Rep)
            MetChDansItem(tabdechamps(10), 18, Rep)
            MetChDansItem(tabdechamps(11), 22, Rep)
            MetChDansItem(tabdechamps(12), 40, Rep)
        Else
            MetChDansItem("", 33, Rep)
            MetChDansItem("", 34, Rep)
            MetChDansItem("", 35, Rep)
            MetChDansItem("", 36, Rep)
            MetChDansItem("", 37, Rep)
            MetChDansItem("", 41, Rep)
            tabdechamps = arrayTabTirageDePouleN(2)
            MetChDansItem(tabdechamps(1), 18, Rep)
            MetChDansItem(tabdechamps(2), 19, Rep)
            MetChDansItem(tabdechamps(3), 20, Rep)
            MetChDansItem(tabdechamps(4), 21, Rep)
            MetChDansItem(tabdechamps(5), 22, Rep)
            MetChDansItem(tabdechamps(6), 40, Rep)
        End If
    End Sub


    ''' <summary>
    ''' Prints the panel as a report. In trial mode only a message is shown. Otherwise, the report
    ''' is filled with the translated labels, the converted date from gTab(4), the ranking boxes,
    ''' the match results and the pool names, and is then shown modally in a viewer.
    ''' </summary>
    Public Sub PictPrintIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        If ModeEssai Then
            MsgBox(TabLangCur(210))
            Exit Sub
        End If
        Dim Rep As New Report2x5BIS, Ecr As Form2
        Cursor.Current = Cursors.WaitCursor
        Ecr = New Form2

        EffaceDonnéesDsReport(Rep)
        MetChDansItem(NomCat, 2, Rep)
        MetChDansItem(Title, 42, Rep)
        MetChDansItem(TabLangCur(36), 0, Rep)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, Rep)
        MetChDansItem(TabLangCur(94) & TabLangCur(256) & TabLangCur(267), 1, Rep)
        MetChDansItem(TabLangCur(52), 8, Rep)
        MetChDansItem(TabLangCur(56), 26, Rep)
        MetChDansItem(TabLangCur(43), 9, Rep)
        MetChDansItem(TabLangCur(53), 10, Rep)
        MetChDansItem(TabLangCur(51), 11, Rep)
        MetChDansItem(TabLangCur(51), 12, Rep)
        MetChDansItem(TextBox73.Text, 4, Rep)
        MetChDansItem(TextBox74.Text, 5, Rep)
        MetChDansItem(TextBox75.Text, 6, Rep)
        MetChDansItem(TextBox76.Text, 7, Rep)
        RemplitRésults(Rep)
        Place_Les_Noms_Des_Poules(Rep)
        Ecr.CrystalReportViewer1.ReportSource = Rep
        Ecr.ShowDialog()
        Ecr.Dispose()
        ' Runs only after the viewer is closed, so the wait cursor lasts as long as the preview.
        Cursor.Current = Cursors.Default
        Rep.Dispose()
    End Sub

    ''' <summary>
    ''' Sends the crossover and final boxes to their report items; the item numbers are fixed and
    ''' must follow the report layout.
    ''' </summary>
    Private Sub RemplitRésults(ByVal Rep As Object)
        MetChDansItem(TextBox1.Text, 23, Rep)
        MetChDansItem(TextBox2.Text, 24, Rep)
        MetChDansItem(TextBox3.Text, 44, Rep)
        MetChDansItem(TextBox4.Text, 43, Rep)
        MetChDansItem(TextBox5.Text, 48, Rep)
        MetChDansItem(TextBox6.Text, 45, Rep)
        MetChDansItem(TextBox7.Text, 27, Rep)
        MetChDansItem(TextBox8.Text, 25, Rep)
        MetChDansItem(TextBox50.Text, 49, Rep)
        MetChDansItem(TextBox51.Text, 46, Rep)

    End Sub

    ''' <summary>
    ''' For each button, the tooltip showing the draw is set first and then replaced by the results
    ''' list if that list is not blank. Ret_str_Tips also sets the button colour as a side effect.
    ''' </summary>
    Private Sub Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        Dim strtmp As String
        strtmp = Ret_str_Tips(CStr(1))
        MestoolTip.SetToolTip(Me.ButPoule1, strToolTipstiragePouleN(1))
        If Not Trim(strtmp) = "" Then MestoolTip.SetToolTip(Me.ButPoule1, strtmp)
        strtmp = Ret_str_Tips(CStr(2))
        MestoolTip.SetToolTip(Me.ButPoule2, strToolTipstiragePouleN(2))
        If Not Trim(strtmp) = "" Then MestoolTip.SetToolTip(Me.ButPoule2, strtmp)
    End Sub

    ''' <summary>
    ''' Button n reads definition gTab(404 + n): 1 gives gTab(405) and 2 gives gTab(406). Fields 7
    ''' to 12 are read in order until the first blank one. Each filled field adds a line such as "1
    ''' - x", and the count is passed to FixeEtatButN with field 0 as the pool size.
    ''' </summary>
    Private Function Ret_str_Tips(ByVal NumDeBouton As String) As String
        'Construit un Tooltip à partir de la définitiion d'une poule
        Dim StrDef As String = gTab(404 + CInt(NumDeBouton))
        Dim Tabresults() As String, tmpStr As String
        Dim boolEgalVIDE As Boolean
        If Trim(StrDef) = "" Then Return ""                     'Rien dans la poule
        Tabresults = Split(StrDef, "@")                       'Définition en cours des champs
        ' If fields 14, 28, 42, 56, 70 and 84 are all blank, the pool is treated as empty; the
        ' definition must therefore have at least 85 fields, or GetValue throws.
        boolEgalVIDE = Trim(Tabresults.GetValue(14) & Tabresults.GetValue(28) & Tabresults.GetValue(42) & Tabresults.GetValue(56) & Tabresults.GetValue(70) & Tabresults.GetValue(84)) = ""
        If boolEgalVIDE Then Return ""                     'Rien dans la poule
        If Trim(Tabresults.GetValue(7)) = "" Then
            'Pas de valeur dans le premier résultat : aucun match n'a encore été joué dans cette poule
            FixeEtatButN(0, NumDeBouton, Trim(Tabresults.GetValue(0)))
            ' tmpStr is still Nothing here, and the caller's Trim turns it into "", so the draw
            ' tooltip stays in place.
            Return tmpStr
        Else
            'Constitue la composition de la poule
            tmpStr = "1 - " & Tabresults.GetValue(7)
            If Trim(Tabresults.GetValue(8)) = "" Then
                'Pas de valeur dans le second résultat : un seul match a déjà été joué
                FixeEtatButN(1, NumDeBouton, Trim(Tabresults.GetValue(0)))
                Return tmpStr
            End If
        End If
        'Continue le constitue la composition de la poule : complète le tableau
        tmpStr &= vbCr & "2 - " & Tabresults.GetValue(8)
        If Trim(Tabresults.GetValue(9)) = "" Then
            'Pas de résultats dq le 3ème résultat : 2 matchs de dq dq joués
            FixeEtatButN(2, NumDeBouton, Trim(Tabresults.GetValue(0)))
            Return tmpStr
        End If
        tmpStr = tmpStr & vbCr & "3 - " & Tabresults.GetValue(9)
        If Trim(Tabresults.GetValue(10)) = "" Then
            'Pas de résultats dq le 4èmr résultat : 3 matchs de dq dq joués
            FixeEtatButN(3, NumDeBouton, Trim(Tabresults.GetValue(0)))
            Return tmpStr
        End If
        tmpStr = tmpStr & vbCr & "4 - " & Tabresults.GetValue(10)
        If Trim(Tabresults.GetValue(11)) = "" Then
            'Pas de résultats dq le 5ème résultat : 4 matchs de dq dq joués
            FixeEtatButN(4, NumDeBouton, Trim(Tabresults.GetValue(0)))
            Return tmpStr
        End If
        tmpStr = tmpStr & vbCr & "5 - " & Tabresults.GetValue(11)
        If Trim(Tabresults.GetValue(12)) = "" Then
            'Les 5 matchs de la poule sont joués
            FixeEtatButN(5, NumDeBouton, Trim(Tabresults.GetValue(0)))
            Return tmpStr
        End If
        tmpStr = tmpStr & vbCr & "6 - " & Tabresults.GetValue(12)
        FixeEtatButN(6, NumDeBouton, Trim(Tabresults.GetValue(0)))
        Return tmpStr
    End Function


    ''' <summary>
    ''' Colours a pool button from the number of results found and the pool size. Zero results gives
    ''' green, a count equal to the size gives red, and anything in between gives orange. Both
    ''' numbers come through CInt, so the size field must be numeric.
    ''' </summary>
    Private Sub FixeEtatButN(ByVal intNBRés As Integer, ByVal strButN As String, ByVal strTaillePoule As String)
        'Affiche dans la couleur  correspondante à l'état d'avancement de la poule correspondante
        Dim Num As Integer = CInt(Trim(strButN)), tailleP As Integer = CInt(Trim(strTaillePoule))
        Dim nbrésCur As Integer = 0
        Select Case intNBRés
            Case 0
                'Poule vierge
                Select Case Num
                    Case 1
                        Me.ButPoule1.BackColor = Color.Green
                    Case 2
                        Me.ButPoule2.BackColor = Color.Green
                End Select

            ' Cases are tested in order, so a size of 0 still matches the green case first. For
            ' example, size 4 with 4 results gives red, and with 2 results gives orange.
            Case tailleP
                'Poule pleine
                Select Case Num
                    Case 1
                        Me.ButPoule1.BackColor = Color.Red
                    Case 2
                        Me.ButPoule2.BackColor = Color.Red
                End Select
            Case Else
                'Poule en cours de saisie, mais avec au moins un résultat
                Select Case Num
                    Case 1
                        Me.ButPoule1.BackColor = Color.Orange
                        MestoolTip.SetToolTip(Me.ButPoule1, strToolTipstiragePouleN(1))
                    Case 2
                        Me.ButPoule2.BackColor = Color.Orange
                        MestoolTip.SetToolTip(Me.ButPoule2, strToolTipstiragePouleN(2))
                End Select
                ' In the orange case the button gets its drawn tooltip back. A results tooltip
                ' set later for the same button overrides it.
        End Select
    End Sub


    Private Sub LabRGS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabRGS.Click
        ImprPtsRGC_TabDePoules()
    End Sub

    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
    End Sub

    ''' <summary>
    ''' Prints pool 1 and then pool 2, each through the form type stored in its button's Tag.
    ''' </summary>
    Private Sub PictPrintMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintMulti.Click
        ImpMultiPoules(sender, e, ButPoule1.Tag, "1")
        ImpMultiPoules(sender, e, ButPoule2.Tag, "2")
    End Sub

    ''' <summary>
    ''' Creates the pool form for the given type without showing it. It runs the form's Load handler
    ''' and print handler directly, with boolImpMultiPoules True the whole time, then closes and
    ''' disposes the form.
    ''' </summary>
    Private Sub ImpMultiPoules(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal TypePoule As String, ByVal strNum As String)
        'Imprime une à une chaque poule.
        int_num_de_Poule_en_cours = CInt(strNum)

        boolImpMultiPoules = True
        Select Case TypePoule
            Case "2"
                FrmEncoursImp = New FormIIspécial
                FrmEncoursImp.Hide()
                ' Load is called by hand because the form is never shown, so its own Load event
                ' would not fire before printing.
                FrmEncoursImp.FormIIspécial_Load(sender, e)
                FrmEncoursImp.PictPrintIcon_Click(sender, e)
            Case "3"
                FrmEncoursImp = New Form3spécial
                FrmEncoursImp.Hide()
                FrmEncoursImp.Form3spécial_Load(sender, e)
                FrmEncoursImp.PictPrintIcon_Click(sender, e)
            Case "4"
                FrmEncoursImp = New Form4spécial
                FrmEncoursImp.Hide()
                FrmEncoursImp.Form4spécial_Load(sender, e)
                ' Types 4 to 6 print through PictureBox1_Click, while types 2 and 3 use
                ' PictPrintIcon_Click.
                FrmEncoursImp.PictureBox1_Click(sender, e)
            Case "5"
                FrmEncoursImp = New Form5spécial
                FrmEncoursImp.Hide()
                FrmEncoursImp.Form5spécial_Load(sender, e)
                FrmEncoursImp.PictureBox1_Click(sender, e)
            Case "6"
                FrmEncoursImp = New Form6spécial
                FrmEncoursImp.Hide()
                FrmEncoursImp.Form6spécial_Load(sender, e)
                FrmEncoursImp.PictureBox1_Click(sender, e)
            Case Else
                ' Unknown types clear the flag before leaving, so later prints do not stay in
                ' multi-pool mode.
                boolImpMultiPoules = False
                Exit Sub
        End Select

        ' The flag is cleared between Close and Dispose, after the printed form has been closed.
        FrmEncoursImp.close()
        boolImpMultiPoules = False
        FrmEncoursImp.Dispose()

    End Sub

End Class
