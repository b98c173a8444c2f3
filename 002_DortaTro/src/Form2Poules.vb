''' <summary>
''' Drives a table of two pools: each pool button opens the pool form for its type code, and
''' clicking Label1 or Label2 runs one of two follow-up matches between competitors taken from the
''' pools. State is shared through the global gTab array: slots 266 to 277 mirror the twelve panel
''' text boxes, slots 405 and 406 hold the '@'-separated records of pool 1 and pool 2, and gTab(5)
''' picks the scoreboard. After each scoreboard dialog closes, match results are read back from
''' globals such as NomDuVainqueur and MatchAnnulé. They are then copied into the panel and saved
''' with SauvePanel, and the whole array is written to file when the form closes. The pool records
''' also set each pool button's colour and tooltip and fill the printed report.
''' </summary>
Public Class Form2Poules
    ''' <summary>
    ''' One ToolTip serves the two print icons and both pool buttons; its delays are set in Load.
    ''' </summary>
    Private MestoolTip As ToolTip = New ToolTip
    Private NomSavDuTroisième1 As String = ""
    Private NomSavDuTroisième2 As String = ""
    ''' <summary>
    ''' A 2 by 6 string array (indexes 0–1 and 0–5), filled by ChargegTabresults during Load.
    ''' </summary>
    Protected Tab2DRresults(1, 5) As String


    ''' <summary>
    ''' Runs match 1 between the names in TextBox1 and TextBox2.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Reloads match 1's stored sheet into the buffer before the match; it is saved back only
        ' if the match was not cancelled.
        RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(1)
        NomduRouge = TextBox1.Text
        NomDuBlanc = TextBox2.Text
        NumMatch = "1"
        Lance_Match()
        ' On cancel only the flag is reset, so the next match starts clean and the panel keeps its
        ' previous result.
        If MatchAnnulé = True Then
            MatchAnnulé = False
        Else
            SaveFeuilleDeMatchDeTABFINAL_noMatch(1)
            TextBox5.Text = NomDuVainqueur
            ' The score goes into both Tag and Text; a winner on 10 and a loser on 0 gives "10 /
            ' 0".
            TextBox50.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
            TextBox50.Text = PointsDuVainqueur & " / " & PointsDuPerdant
            ' Winner and loser of match 1 are copied to gTab(1500) and gTab(1501) on close and
            ' printed as report items 4 and 5.
            TextBox73.Text = NomDuVainqueur
            TextBox74.Text = NomDuPerdant
            SauvePanel()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as Label1_Click for match 2, using TextBox3 and TextBox4 and writing to
    ''' TextBox6, TextBox51, TextBox75 and TextBox76.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(2)
        NomduRouge = TextBox3.Text
        NomDuBlanc = TextBox4.Text
        NumMatch = "2"
        Lance_Match()
        If MatchAnnulé = True Then
            MatchAnnulé = False
        Else
            SaveFeuilleDeMatchDeTABFINAL_noMatch(2)
            TextBox6.Text = NomDuVainqueur
            TextBox51.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
            TextBox51.Text = PointsDuVainqueur & " / " & PointsDuPerdant
            TextBox75.Text = NomDuVainqueur
            TextBox76.Text = NomDuPerdant
            SauvePanel()
        End If
    End Sub

    ''' <summary>
    ''' Opens pool 1's form. After it closes, TextBox1 takes strPremierDeLaPouleEnCours, and both
    ''' match-2 names are reread from the pool records.
    ''' </summary>
    Private Sub ButPoule1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButPoule1.Click
        LancePoule(ButPoule1.Tag, "1")
        Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        TextBox1.Text = strPremierDeLaPouleEnCours
        ' Element 8 of the formatted pool 1 record, so TabFormaté's result must have at least nine
        ' elements.
        TextBox3.Text = (TabFormaté(Split(gTab(405), "@")))(8)
        TextBox4.Text = (TabFormaté(Split(gTab(406), "@")))(8)
        SauvePanel()
    End Sub
    ''' <summary>
    ''' Mirrors ButPoule1_Click for pool 2, filling TextBox2, but sets the name before refreshing
    ''' the tooltips.
    ''' </summary>
    Private Sub ButPoule2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButPoule2.Click
        LancePoule(ButPoule2.Tag, "2")
        TextBox2.Text = strPremierDeLaPouleEnCours
        Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        TextBox3.Text = (TabFormaté(Split(gTab(405), "@")))(8)
        TextBox4.Text = (TabFormaté(Split(gTab(406), "@")))(8)
        SauvePanel()
    End Sub
    ''' <summary>
    ''' State 0 gives green, 1 orange and 2 red; any other N or state leaves the colour unchanged.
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

    Private Sub Form2Poules_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The panel is copied into gTab before the file is written, so the saved file holds the
        ' latest results.
        SauvePanel()
        gTab(1500) = TextBox73.Text
        gTab(1501) = TextBox74.Text
        gTab(1502) = TextBox75.Text
        gTab(1503) = TextBox76.Text
        SavegTabDnsFich()
        ' Clears the Poule flag that Load set.
        Poule = False
    End Sub
    ''' <summary>
    ''' The slot order must match AffichePanelEnregistré exactly, or a reload puts text in the wrong
    ''' boxes.
    ''' </summary>
    Private Sub SauvePanel()
        gTab(266) = TextBox1.Text
        gTab(267) = TextBox2.Text
        gTab(268) = TextBox3.Text
        gTab(269) = TextBox4.Text
        gTab(270) = TextBox5.Text
        gTab(271) = TextBox6.Text
        gTab(272) = TextBox50.Text
        gTab(273) = TextBox51.Text
        gTab(274) = TextBox73.Text
        gTab(275) = TextBox74.Text
        gTab(276) = TextBox75.Text
        gTab(277) = TextBox76.Text
    End Sub
    ''' <summary>
    ''' Reverse of SauvePanel, reading the same slots 266 to 277 back into the same boxes.
    ''' </summary>
    Private Sub AffichePanelEnregistré()
        TextBox1.Text = gTab(266)
        TextBox2.Text = gTab(267)
        TextBox3.Text = gTab(268)
        TextBox4.Text = gTab(269)
        TextBox5.Text = gTab(270)
        TextBox6.Text = gTab(271)
        TextBox50.Text = gTab(272)
        TextBox51.Text = gTab(273)
        TextBox73.Text = gTab(274)
        TextBox74.Text = gTab(275)
        TextBox75.Text = gTab(276)
        TextBox76.Text = gTab(277)
    End Sub

    Private Sub Form2Poules_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                ' Closing raises FormClosed, which saves the panel and writes gTab to file.
                Me.Close()
            Case Keys.F9
                ' Opens FormLoupe modally when none is open; ShowDialog blocks until it closes,
                ' then it is disposed.
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If

        End Select
    End Sub

    Private Sub Form2Poules_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Poule = True
        ' The form stays hidden while it is laid out and filled, and is shown at the end.
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()
        AjusteAffichageTabs(Me)
        Me.Text = Me.Text
        ' Tooltips stay up for 20 s, appear after 100 ms and switch between controls after 50 ms;
        ' ShowAlways also shows them when the form is inactive.
        MestoolTip.AutoPopDelay = 20000
        MestoolTip.InitialDelay = 100
        MestoolTip.ReshowDelay = 50
        MestoolTip.ShowAlways = True
        MestoolTip.SetToolTip(PictPrintIcon, TabLangCur(315))   'Imprimer le tableau de poules
        MestoolTip.SetToolTip(PictPrintMulti, TabLangCur(316))   'Imprimer le tableau  poule par poule
        LabClassement.Text = TabLangCur(52)  'CLASSEMENT
        LabVainqueur.Text = TabLangCur(56)  'Vainqueur
        Lab3E.Text = TabLangCur(51)  '3ème'
        ' Clearing must come before the restore, or the text reloaded from gTab would be wiped.
        EffaceCTRLTEXTES(Me)
        AffichePanelEnregistré()
        ' TypTabDePoules is False only while the results load into Tab2DRresults, then set back to
        ' True.
        TypTabDePoules = False
        ChargegTabresults(Tab2DRresults)
        TypTabDePoules = True
        ' A two-character code gives one pool type per button, so "45" makes pool 1 type "4" and
        ' pool 2 type "5". Any other length sets both to "0", which LancePoule and ImpMultiPoules
        ' ignore.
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
        ' Sets both pool buttons' tooltips and colours from the stored pool records.
        Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub LancePoule(ByVal srtFrm As String, ByVal strNum As String)
        ' The pool number is stored globally before the pool form is created.
        int_num_de_Poule_en_cours = CInt(strNum)
        Dim F As Form 'doit déclarer F type Form pour éviter message d'avertissement !!!
        Select Case srtFrm
            Case "2"
                F = New FormIIspécial
            Case "3"
                F = New Form3spécial
            Case "4"
                F = New Form4spécial
            Case "5"
                F = New Form5spécial
            Case "6"
                F = New Form6spécial
            ' Unknown codes, such as "0", return before this form is hidden, so nothing happens.
            Case Else
                Exit Sub
        End Select
        ' This form stays hidden while the modal pool form runs, then is shown again and
        ' maximized.
        Me.Hide()
        F.ShowDialog()
        F.Dispose()
        Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub Lance_Match()
        Dim F As Form
        ' gTab(5) picks the scoreboard: 1 judo, 2 Duo, 3 Fighting, 4 Newaza. Any other value opens
        ' nothing, but the winner globals are still read.
        Select Case gTab(5)
            Case 1 'Judo
                F = New Form
                ' Judo uses the keyboard scoreboard unless boolJudoNouvRegle is True and
                ' Scoreboard_Judo_Clavier is False, in which case FormMatchJUDO1024TER is used.
                If boolJudoNouvRegle = False Then
                    F = New FormMatchJUDO1024CLAV
                ElseIf Scoreboard_Judo_Clavier = True Then
                    F = New FormMatchJUDO1024CLAV
                Else
                    F = New FormMatchJUDO1024TER
                End If
                F.ShowDialog()
                F.Dispose()
            Case 2 'Duo-Déc
                Dim f1 As FormMatchDuoDéc1024
                f1 = New FormMatchDuoDéc1024
                f1.ShowDialog()
                f1.Dispose()
            Case 3 'Fighting
                ' "FR" selects FormMatchFighting1024; any other value opens FormMatchFightingBIS.
                Select Case ScoreboardFigth
                    Case "FR"
                        Dim f1 As FormMatchFighting1024
                        f1 = New FormMatchFighting1024()
                        f1.ShowDialog()
                        f1.Dispose()
                    Case Else
                        Dim F2 As FormMatchFightingBIS
                        F2 = New FormMatchFightingBIS()
                        F2.ShowDialog()
                        F2.Dispose()
                End Select
            Case 4 'Newaza
                Dim f1 As FormMatchNewaza1024
                f1 = New FormMatchNewaza1024
                f1.ShowDialog()
                f1.Dispose()
        End Select
        ' The loser is found by comparing the winner to both names: with Rouge "A", Blanc "B" and
        ' winner "B", the loser is "A". If the winner matches neither name, NomDuPerdant keeps its
        ' earlier value.
        Select Case NomDuVainqueur
            Case NomDuBlanc
                NomDuPerdant = NomduRouge
            Case NomduRouge
                NomDuPerdant = NomDuBlanc
        End Select
        TypTabDePoules = True
        ' When remote display is active, FrmTempPublic2.BoutNetW is called after each match.
        If RemoteActif = True Then
            FrmTempPublic2.BoutNetW()
        End If
    End Sub
    Private Sub Place_Les_Noms_Des_Poules(ByVal Rep As Object)
        Dim Tab() As String
        ' With a stored record, fields 1–6 go to items 28–32 and 39. Fields 7–11 go to items 15,
        ' 14, 16, 13 and 17 in that order, and field 12 to item 38, so the record needs at least
        ' 13 fields.
        If Trim(gTab(405)) <> "" Then
            Tab = Split(gTab(405), "@")
            MetChDansItem(Tab(1), 28, Rep)
            MetChDansItem(Tab(2), 29, Rep)
            MetChDansItem(Tab(3), 30, Rep)
            MetChDansItem(Tab(4), 31, Rep)
            MetChDansItem(Tab(5), 32, Rep)
            MetChDansItem(Tab(6), 39, Rep)
            MetChDansItem(Tab(7), 15, Rep)
            MetChDansItem(Tab(8), 14, Rep)
            MetChDansItem(Tab(9), 16, Rep)
            MetChDansItem(Tab(10), 13, Rep)
            MetChDansItem(Tab(11), 17, Rep)
            MetChDansItem(Tab(12), 38, Rep)
            Array.Clear(Tab, 0, UBound(Tab))
        Else
            ' Without a record the first six items are blanked, and items 13–17 and 38 take pool
            ' 1's draw in order, element 1 going to item 13.
            MetChDansItem("", 28, Rep)
            MetChDansItem("", 29, Rep)
            MetChDansItem("", 30, Rep)
            MetChDansItem("", 31, Rep)
            MetChDansItem("", 32, Rep)
            MetChDansItem("", 39, Rep)
            Tab = arrayTabTirageDePouleN(1)
            MetChDansItem(Tab(1), 13, Rep)
            MetChDansItem(Tab(2), 14, Rep)
            MetChDansItem(Tab(3), 15, Rep)
            MetChDansItem(Tab(4), 16, Rep)
            MetChDansItem(Tab(5), 17, Rep)
            MetChDansItem(Tab(6), 38, Rep)
        End If
        ' Same layout for pool 2: items 33–37 and 41, then items 20, 19, 21, 18, 22 and 40, or the
        ' draw into items 18–22 and 40.
        If Trim(gTab(406)) <> "" Then
            Tab = Split(gTab(406), "@")
            MetChDansItem(Tab(1), 33, Rep)
            MetChDansItem(Tab(2), 34, Rep)
            MetChDansItem(Tab(3), 35, Rep)
            MetChDansItem(Tab(4), 36, Rep)
            MetChDansItem(Tab(5), 37, Rep)
            MetChDansItem(Tab(6), 41, Rep)
            MetChDansItem(Tab(7), 20, Rep)
            MetChDansItem(Tab(8), 19, Rep)
            MetChDansItem(Tab(9), 21, Rep)
            MetChDansItem(Tab(10), 18, Rep)
            MetChDansItem(Tab(11), 22, Rep)
            MetChDansItem(Tab(12), 40, Rep)
        Else
            MetChDansItem("", 33, Rep)
            MetChDansItem("", 34, Rep)
            MetChDansItem("", 35, Rep)
            MetChDansItem("", 36, Rep)
            MetChDansItem("", 37, Rep)
            MetChDansItem("", 41, Rep)
            Tab = arrayTabTirageDePouleN(2)

            MetChDansItem(Tab(1), 18, Rep)
            MetChDansItem(Tab(2), 19, Rep)
            MetChDansItem(Tab(3), 20, Rep)
            MetChDansItem(Tab(4), 21, Rep)
            MetChDansItem(Tab(5), 22, Rep)
            MetChDansItem(Tab(6), 40, Rep)
        End If

    End Sub

    Sub PictPrintIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        ' In trial mode a message is shown and nothing is printed.
        If ModeEssai = True Then MsgBox(TabLangCur(210)) : Exit Sub 'Fonction disponible uniquement dans la version complète.'
        Dim Form As Form2
        ' Items 0–3, 42 and 1 carry the header and date, items 8–12 and 26 the ranking labels, and
        ' items 4–7 the names of both matches.
        Dim myReport As Report2x5 = New Report2x5()
        Cursor.Current = Cursors.WaitCursor
        Form = New Form2
        EffaceDonnéesDsReport(myReport)
        MetChDansItem(NomCat, 2, myReport)
        MetChDansItem(Title, 42, myReport)
        MetChDansItem(TabLangCur(36), 0, myReport)       'Caté :
        MetChDansItem(CStr(AAAAMMJJHHMMSSVersDateSys(gTab(4))), 3, myReport)
        MetChDansItem(LibelléCourt, 1, myReport)
        MetChDansItem(TabLangCur(52), 8, myReport)       'CLASSEMENT
        MetChDansItem(TabLangCur(56), 26, myReport)       'Vainqueur
        MetChDansItem(TabLangCur(43), 9, myReport)       '2ème'
        MetChDansItem(TabLangCur(53), 10, myReport)       '3ème'
        MetChDansItem(TabLangCur(51), 11, myReport)       '3ème'
        MetChDansItem(TabLangCur(51), 12, myReport)       '3ème' 
        MetChDansItem(TextBox73.Text, 4, myReport)
        MetChDansItem(TextBox74.Text, 5, myReport)
        MetChDansItem(TextBox75.Text, 6, myReport)
        MetChDansItem(TextBox76.Text, 7, myReport)
        RemplitRésults(myReport)
        Place_Les_Noms_Des_Poules(myReport)

        ' The viewer runs modally; the report is disposed only after it closes.
        Form.CrystalReportViewer1.ReportSource = myReport
        Form.ShowDialog()
        Form.Dispose()
        Cursor.Current = Cursors.Default

        myReport.Dispose()
    End Sub
    ''' <summary>
    ''' Names go to items 23, 24, 43 and 44, winners to items 25 and 45, and scores to items 27 and
    ''' 46.
    ''' </summary>
    Private Sub RemplitRésults(ByVal Rep As Object)
        MetChDansItem(TextBox1.Text, 23, Rep)
        MetChDansItem(TextBox2.Text, 24, Rep)
        MetChDansItem(TextBox3.Text, 43, Rep)
        MetChDansItem(TextBox4.Text, 44, Rep)
        MetChDansItem(TextBox5.Text, 25, Rep)
        MetChDansItem(TextBox6.Text, 45, Rep)
        MetChDansItem(TextBox50.Text, 27, Rep)
        MetChDansItem(TextBox51.Text, 46, Rep)
    End Sub
    Private Sub Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
        ' Ret_str_Tips runs first and also recolours the button. The draw tooltip is then set, and
        ' replaced by the results summary when that is not blank.
        Dim s As String = Ret_str_Tips(1)
        MestoolTip.SetToolTip(ButPoule1, strToolTipstiragePouleN(1))
        If Trim(s) <> "" Then
            MestoolTip.SetToolTip(ButPoule1, s)
        End If
        Dim s2 As String = Ret_str_Tips(2)
        MestoolTip.SetToolTip(ButPoule2, strToolTipstiragePouleN(2))
        If Trim(s2) <> "" Then
            MestoolTip.SetToolTip(ButPoule2, s2)
        End If
    End Sub
    Private Function Ret_str_Tips(ByVal NumDeBouton As String) As String
        ' Button "1" reads gTab(405) and button "2" reads gTab(406).
        Dim str As String = gTab(404 + CInt(NumDeBouton))
        If Trim(str) = "" Then Return ""
        Dim strtooltip As String
        Dim Tab As Array = Split(str, "@")
        ' Needs at least 85 fields. If fields 14, 28, 42, 56, 70 and 84 are all blank, it returns
        ' "" and the button colour is left unchanged.
        If Trim(Tab(14) & Tab(28) & Tab(42) & Tab(56) & Tab(70) & Tab(84)) = "" Then Return ""
        ' A blank 1st place reports a count of 0. strtooltip is unset here, so the caller
        ' gets an empty string after Trim and keeps the draw tooltip.
        If Trim((Tab(7))) = "" Then
            FixeEtatButN(0, NumDeBouton, Trim(Tab(0)))
            Return strtooltip
        End If
        ' Builds one "n - name" line per filled field from 7 to 12, stopping at the first blank
        ' one. With field 7 "A", field 8 "B" and field 9 blank, it returns "1 - A", vbCr, "2 - B"
        ' and passes a count of 2.
        strtooltip = "1 - " & Tab(7)
        If Trim((Tab(8))) = "" Then
            FixeEtatButN(1, NumDeBouton, Trim(Tab(0)))
            Return strtooltip
        End If
        strtooltip = strtooltip & vbCr & "2 - " & Tab(8)

        If Trim((Tab(9))) = "" Then
            FixeEtatButN(2, NumDeBouton, Trim(Tab(0)))
            Return strtooltip
        End If
        strtooltip = strtooltip & vbCr & "3 - " & Tab(9)
        If Trim((Tab(10))) = "" Then
            FixeEtatButN(3, NumDeBouton, Trim(Tab(0)))
            Return strtooltip
        End If
        strtooltip = strtooltip & vbCr & "4 - " & Tab(10)
        If Trim((Tab(11))) = "" Then
            FixeEtatButN(4, NumDeBouton, Trim(Tab(0)))
            Return strtooltip
        End If
        strtooltip = strtooltip & vbCr & "5 - " & Tab(11)
        If Trim((Tab(12))) = "" Then
            FixeEtatButN(5, NumDeBouton, Trim(Tab(0)))
            Return strtooltip
        End If
        strtooltip = strtooltip & vbCr & "6 - " & Tab(12)
        FixeEtatButN(6, NumDeBouton, Trim(Tab(0)))
        Return strtooltip
    End Function
    ''' <summary>
    ''' A count of 0 gives green, a count equal to the pool size gives red, and any other count
    ''' gives orange. For a pool of 4, a count of 4 is red and a count of 2 is orange.
    ''' </summary>
    Private Sub FixeEtatButN(ByVal intNBRés As Integer, ByVal strButN As String, ByVal strTaillePoule As String)
        ' Both strings are converted to Integer, so a non-numeric button number or pool size
        ' throws.
        Dim intButN As Integer = Trim(strButN)
        Dim TaillePoule As Integer = Trim(strTaillePoule)
        Dim IntNBRésultatsSaisis As Integer = 0
        Select Case intNBRés
            Case 0 'a démarré sans avoir jamais rien fait
                Select Case intButN
                    Case 1
                        ButPoule1.BackColor = Color.Green
                    Case 2
                        ButPoule2.BackColor = Color.Green
                End Select
            Case TaillePoule ' en cours de saisie des résultats
                Select Case intButN
                    Case 1
                        ButPoule1.BackColor = Color.Red
                    Case 2
                        ButPoule2.BackColor = Color.Red
                End Select
            Case Else
                ' a finalisé
                Select Case intButN
                    Case 1
                        ButPoule1.BackColor = Color.Orange
                    Case 2
                        ButPoule2.BackColor = Color.Orange
                End Select
                ' Only button strButN gets its draw tooltip back here. The caller then sets the
                ' results tooltip of the button it is processing.
                If intButN = 1 Then MestoolTip.SetToolTip(ButPoule1, strToolTipstiragePouleN(1))
                If intButN = 2 Then MestoolTip.SetToolTip(ButPoule2, strToolTipstiragePouleN(2))
        End Select
    End Sub

    Private Sub LabRGS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabRGS.Click
        ' Printing of this report is handed to ImprPtsRGC_TabDePoules, and no data from this form
        ' is passed to it.
        ImprPtsRGC_TabDePoules()
    End Sub
    Private Sub PictPrintMulti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintMulti.Click
        ' Prints pool 1, then pool 2, each with its button's type code; a "0" tag skips that pool.
        ImpMultiPoules(sender, e, ButPoule1.Tag, "1")
        ImpMultiPoules(sender, e, ButPoule2.Tag, "2")
    End Sub
    Private Sub ImpMultiPoules(ByVal sender As Object, ByVal e As System.EventArgs, ByVal TypePoule As String, ByVal strNum As String)
        int_num_de_Poule_en_cours = CInt(strNum)
        ' The flag stays True while the pool form loads and prints, and is reset on both exit
        ' paths.
        boolImpMultiPoules = True
        Select Case TypePoule
            Case "2"
                ' The pool form is hidden, its Load handler is called directly, and then its print
                ' handler runs. That handler is PictPrintIcon_Click for types 2 and 3 and
                ' PictureBox1_Click for types 4 to 6.
                FrmEncoursImp = New FormIIspécial
                FrmEncoursImp.Hide()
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
                boolImpMultiPoules = False
                Exit Sub
        End Select
        ' The form is closed and then disposed after printing.
        FrmEncoursImp.close()
        boolImpMultiPoules = False
        FrmEncoursImp.Dispose()
    End Sub


End Class
