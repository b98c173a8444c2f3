''' <summary>
''' Runs an eight-pool tournament sheet: each of eight pool buttons opens the pool form named by its
''' type code, and the pool leader written back becomes one entrant of a seven-match elimination
''' bracket whose matches are started by clicking their labels. The bracket lives in text boxes that
''' SauvePanel mirrors into gTab slots 266 to 295 after every pool and every recorded match, and
''' AffichePanelEnregistré restores them on Load. Pool progress is read from the '@'-separated
''' records at gTab(405) to gTab(412) to colour each pool button and set its tooltip. Closing the
''' form saves the panel, copies the final ranking to gTab(1500) onward and writes gTab to file; the
''' print icons build one report of the bracket and pool rosters, or print every pool form in turn.
''' </summary>
Public Class Form8Poules
   ''' <summary>
   ''' One ToolTip is shared by the print icons and all eight pool buttons; its timings are set in
   ''' Load, and a later SetToolTip on the same control replaces the earlier text.
   ''' </summary>
   Dim MestoolTip As New ToolTip()
   Dim NomSavDuTroisième1 As String = ""
   Dim NomSavDuTroisième2 As String = ""
   ''' <summary>
   ''' Seven rows by six columns, filled by ChargegTabresults during Load while TypTabDePoules is
   ''' False.
   ''' </summary>
   Protected Tab8DRresults(6, 5) As String

   'Tab(0, 0) = Poule Name1 ; Tab(0, 1) = Poule Name2 ; Tab(0, 2) = Poule Name3 ; Tab(0, 3) = Case où met le résultat
   'Tab(1, 0) = Poule Name4 ; Tab(1, 1) = Poule Name5 ; Tab(1, 2) = Poule Name6 ; Tab(1, 3) = Case où met le résultat
   'Tab(2, 0) = Poule Name7 ; Tab(2, 1) = Poule Name8 ; Tab(2, 2) = Poule Name9 ; Tab(2, 3) = Case où met le résultat
   'Tab(3, 0) = Poule Name10 ; Tab(3, 1) = Poule Name11 ; Tab(3, 2) = Poule Name12 ; Tab(3, 3) = Case où met le résultat
   'Tab(4, 0) = Poule Name3 ; Tab(4, 1) = Poule Name6 ; Tab(4, 2) = Poule Name13 ; Tab(4, 3) = Case où met le résultat
   'Tab(5, 0) = Poule Name9 ; Tab(5, 1) = Poule Name12 ; Tab(5, 2) = Poule Name14 ; Tab(5, 3) = Case où met le résultat
   'Tab(6, 0) = Poule Name13 ; Tab(6, 1) = Poule Name14 ; Tab(6, 2) = Poule Name15 ; Tab(6, 3) = Case où met le résultat

   Protected Tab8x5report(,) As Integer = {{0, 1, 2, 73}, {3, 4, 5, 75}, {6, 7, 8, 77}, {9, 10, 11, 79}, {2, 5, 12, 74}, {8, 11, 13, 78}, {12, 13, 14, 76}}
#Region "Initialisation"
   ''' <summary>
   ''' Designer constructor only; all data loading happens in Load.
   ''' </summary>
   Sub New()

      ' Cet appel est requis par le concepteur.
      InitializeComponent()

      ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

   End Sub
   Private Sub Form8Poules_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
      ' SauvePanel runs first so slots 266 to 295 hold the current panel before gTab is written to
      ' file below.
      SauvePanel()
      'Sauve l'équipe la mieux classée
      gTab(1500) = TextBox73.Text
      gTab(1501) = TextBox74.Text
      gTab(1502) = TextBox75.Text
      gTab(1503) = TextBox76.Text
      gTab(1504) = TextBox77.Text
      gTab(1505) = TextBox78.Text
      'Sauve l'autre équipe de la mieux classée
      gTab(1506) = TextBox16.Text
      gTab(1507) = TextBox17.Text
      ' Persisting comes after every copy above, so the ranking slots from 1500 and the panel
      ' slots are written together.
      SavegTabDnsFich()
      ' Pairs with the True set at the start of Load.
      Poule = False
   End Sub
   ''' <summary>
   ''' Copies every bracket box to a fixed gTab slot, index for index the reverse of
   ''' AffichePanelEnregistré, so a box or slot change must be made in both methods. Called after
   ''' each pool form, after each recorded match and on close.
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
      gTab(274) = TextBox9.Text
      gTab(275) = TextBox10.Text
      gTab(276) = TextBox11.Text
      gTab(277) = TextBox12.Text
      gTab(278) = TextBox13.Text
      gTab(279) = TextBox14.Text
      gTab(280) = TextBox15.Text
      'Play off
      gTab(281) = TextBox16.Text 'equipe2 match 3ième place
      gTab(282) = TextBox17.Text 'equipe3 match 3ième place
      'Sauve les scores des matchs
      gTab(283) = TextBox50.Text
      gTab(284) = TextBox51.Text
      gTab(285) = TextBox52.Text
      gTab(286) = TextBox53.Text
      gTab(287) = TextBox54.Text
      gTab(288) = TextBox55.Text
      gTab(289) = TextBox56.Text
      'Sauve l'équipe la mieux classée
      gTab(290) = TextBox73.Text
      gTab(291) = TextBox74.Text
      gTab(292) = TextBox75.Text
      gTab(293) = TextBox76.Text
      gTab(294) = TextBox77.Text
      gTab(295) = TextBox78.Text
      ' In remote mode BoutNetW is called only after all slots are written, so it sees the updated
      ' values.
      If RemoteActif = True Then FrmTempPublic2.BoutNetW()

   End Sub
   ''' <summary>
   ''' Reverse of SauvePanel; Load calls it right after EffaceCTRLTEXTES, so a blank slot leaves its
   ''' box empty.
   ''' </summary>
   Private Sub AffichePanelEnregistré()
      'Affiche le panel de touts les résultats de matchs
      TextBox1.Text = gTab(266)
      TextBox2.Text = gTab(267)
      TextBox3.Text = gTab(268)
      TextBox4.Text = gTab(269)
      TextBox5.Text = gTab(270)
      TextBox6.Text = gTab(271)
      TextBox7.Text = gTab(272)
      TextBox8.Text = gTab(273)
      TextBox9.Text = gTab(274)
      TextBox10.Text = gTab(275)
      TextBox11.Text = gTab(276)
      TextBox12.Text = gTab(277)
      TextBox13.Text = gTab(278)
      TextBox14.Text = gTab(279)
      TextBox15.Text = gTab(280)
      ' Play off équipe 3ième place
      TextBox16.Text = gTab(281)
      TextBox17.Text = gTab(282)
      ' Scores des matchs
      TextBox50.Text = gTab(283)
      TextBox51.Text = gTab(284)
      TextBox52.Text = gTab(285)
      TextBox53.Text = gTab(286)
      TextBox54.Text = gTab(287)
      TextBox55.Text = gTab(288)
      TextBox56.Text = gTab(289)

      'Affiche l'équipe la mieux classée
      TextBox73.Text = gTab(290)
      TextBox74.Text = gTab(291)
      TextBox75.Text = gTab(292)
      TextBox76.Text = gTab(293)
      TextBox77.Text = gTab(294)
      TextBox78.Text = gTab(295)

   End Sub

   ''' <summary>
   ''' Builds the result tooltip for pool button N from the record at gTab(404 + N), so gTab(405)
   ''' for pool 1 through gTab(412) for pool 8. Field 0 is passed on as the pool size, and fields 7
   ''' to 12 hold up to six results, listed as numbered lines separated by carriage returns. It
   ''' returns "" when the record is blank, and it also sets the button colour through FixeEtatButN.
   ''' </summary>
   Private Function Ret_str_Tips(ByVal NumDeBouton As String) As String
      Dim Test As Boolean
      ' CInt runs on the button number, so a non-numeric value raises an exception before any
      ' check.
      Dim strNumInTabAvecTEtTirets As String = gTab(404 + CInt(NumDeBouton))
      Dim strRetour As String
      Dim arrayNumInTab As Array
      'Si la poule est vide --> si NumInTab est vide
      If Trim(strNumInTabAvecTEtTirets) = "" Then Return ""

      'On divise  par poule
      arrayNumInTab = Split(strNumInTabAvecTEtTirets, "@")
      strRetour = ""

      'Si toutes les case sont vides faire disparaitre le match
      Test = (Trim(arrayNumInTab(14) & arrayNumInTab(28) & arrayNumInTab(42) & arrayNumInTab(56) & arrayNumInTab(70) & arrayNumInTab(84)) = "")
      If Test = True Then Return ""

      'S'il n'y a que pour match
      If Trim(arrayNumInTab(7)) = "" Then
         ' No first result: a count of 0 turns the button green, and the empty return makes the
         ' caller keep the draw tooltip.
         FixeEtatButN(0, NumDeBouton, Trim(arrayNumInTab(0)))
         Return strRetour
      Else
         strRetour = "1 - " & arrayNumInTab(7)
      End If

      ' Each stage stops at the first blank result field and passes the number filled before it.
      ' Example: field 7 "A", field 8 "B", field 9 blank and size 4 give "1 - A", CR, "2 - B" and
      ' FixeEtatButN(2, ...), which is orange.
      If Trim(arrayNumInTab(8)) = "" Then
         FixeEtatButN(1, NumDeBouton, Trim(arrayNumInTab(0)))
         Return strRetour
      Else
         strRetour = strRetour & Chr(13) & "2 - " & arrayNumInTab(8)
      End If

      If Trim(arrayNumInTab(9)) = "" Then
         FixeEtatButN(2, NumDeBouton, Trim(arrayNumInTab(0)))
         Return strRetour
      Else
         strRetour = strRetour & Chr(13) & "3 - " & arrayNumInTab(9)
      End If

      If Trim(arrayNumInTab(10)) = "" Then
         FixeEtatButN(3, NumDeBouton, Trim(arrayNumInTab(0)))
         Return strRetour
      Else
         strRetour = strRetour & Chr(13) & "4 - " & arrayNumInTab(10)
      End If

      If Trim(arrayNumInTab(11)) = "" Then
         FixeEtatButN(4, NumDeBouton, Trim(arrayNumInTab(0)))
         Return strRetour
      Else
         strRetour = strRetour & Chr(13) & "5 - " & arrayNumInTab(11)
      End If

      If Trim(arrayNumInTab(12)) = "" Then
         FixeEtatButN(5, NumDeBouton, Trim(arrayNumInTab(0)))
         Return strRetour
      Else
         strRetour = strRetour & Chr(13) & "6 - " & arrayNumInTab(12)
         ' All six result fields are filled, so the count is 6; this turns the button red only
         ' when the pool size field is also 6.
         FixeEtatButN(6, NumDeBouton, Trim(arrayNumInTab(0)))
         Return strRetour
      End If

   End Function

   ''' <summary>
   ''' Colours pool button 1 to 8 from the number of results filled; any other button number changes
   ''' nothing. Both strings are trimmed and converted implicitly to Integer, so non-numeric text
   ''' raises an exception. A count above the size, such as 6 results in a pool of size 4, matches
   ''' neither 0 nor the size and falls into Case Else, which gives orange.
   ''' </summary>
   Private Sub FixeEtatButN(ByVal intNBRés As Integer, ByVal strButN As String, ByVal strTaillePoule As String)
      Dim int_Conted As Integer, intButN As Integer, intTaillePoule As Integer
      intButN = Trim(strButN)
      intTaillePoule = Trim(strTaillePoule)
      int_Conted = 0

      ' Case 0 is tested before Case intTaillePoule, so a pool whose size field reads 0 shows
      ' green. Ret_str_Tips passes 0 when no result is filled, so such a pool shows green; otherwise
      ' it turns orange and turns red only once the count of filled results equals the pool size.
      Select Case intNBRés
         Case 0
            Select Case intButN
               Case 1 : ButPoule1.BackColor = Color.Green
               Case 2 : ButPoule2.BackColor = Color.Green
               Case 3 : ButPoule3.BackColor = Color.Green
               Case 4 : ButPoule4.BackColor = Color.Green
               Case 5 : ButPoule5.BackColor = Color.Green
               Case 6 : ButPoule6.BackColor = Color.Green
               Case 7 : ButPoule7.BackColor = Color.Green
               Case 8 : ButPoule8.BackColor = Color.Green
            End Select
         Case intTaillePoule
            Select Case intButN
               Case 1 : ButPoule1.BackColor = Color.Red
               Case 2 : ButPoule2.BackColor = Color.Red
               Case 3 : ButPoule3.BackColor = Color.Red
               Case 4 : ButPoule4.BackColor = Color.Red
               Case 5 : ButPoule5.BackColor = Color.Red
               Case 6 : ButPoule6.BackColor = Color.Red
               Case 7 : ButPoule7.BackColor = Color.Red
               Case 8 : ButPoule8.BackColor = Color.Red
            End Select
         Case Else
            Select Case intButN
               ' The orange branch also resets the tooltip to the draw text;
               ' Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés then sets it again and
               ' replaces it with the result list when there is one.
               Case 1 : ButPoule1.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule1, strToolTipstiragePouleN(1))
               Case 2 : ButPoule2.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule2, strToolTipstiragePouleN(2))
               Case 3 : ButPoule3.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule3, strToolTipstiragePouleN(3))
               Case 4 : ButPoule4.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule4, strToolTipstiragePouleN(4))
               Case 5 : ButPoule5.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule5, strToolTipstiragePouleN(5))
               Case 6 : ButPoule6.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule6, strToolTipstiragePouleN(6))
               Case 7 : ButPoule7.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule7, strToolTipstiragePouleN(7))
               Case 8 : ButPoule8.BackColor = Color.Orange : MestoolTip.SetToolTip(ButPoule8, strToolTipstiragePouleN(8))
            End Select
      End Select
   End Sub

   ''' <summary>
   ''' For each button, Ret_str_Tips runs first and may recolour it, then the draw tooltip is set as
   ''' the default, then the result list replaces it when that list is not blank. Load calls this,
   ''' and so does each pool click once its form closes, so colours and tooltips follow the saved
   ''' records.
   ''' </summary>
   Private Sub Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      Dim strToolTip1 As String, strToolTip2 As String, strToolTip3 As String, strToolTip4 As String, strToolTip5 As String, strToolTip6 As String, strToolTip7 As String, strToolTip8 As String

      ' The Integer argument is converted to String for Ret_str_Tips, which converts it back with
      ' CInt.
      strToolTip1 = Ret_str_Tips(1) : MestoolTip.SetToolTip(ButPoule1, strToolTipstiragePouleN(1)) : If Trim(strToolTip1) <> "" Then MestoolTip.SetToolTip(ButPoule1, strToolTip1)
      strToolTip2 = Ret_str_Tips(2) : MestoolTip.SetToolTip(ButPoule2, strToolTipstiragePouleN(2)) : If Trim(strToolTip2) <> "" Then MestoolTip.SetToolTip(ButPoule2, strToolTip2)
      strToolTip3 = Ret_str_Tips(3) : MestoolTip.SetToolTip(ButPoule3, strToolTipstiragePouleN(3)) : If Trim(strToolTip3) <> "" Then MestoolTip.SetToolTip(ButPoule3, strToolTip3)
      strToolTip4 = Ret_str_Tips(4) : MestoolTip.SetToolTip(ButPoule4, strToolTipstiragePouleN(4)) : If Trim(strToolTip4) <> "" Then MestoolTip.SetToolTip(ButPoule4, strToolTip4)
      strToolTip5 = Ret_str_Tips(5) : MestoolTip.SetToolTip(ButPoule5, strToolTipstiragePouleN(5)) : If Trim(strToolTip5) <> "" Then MestoolTip.SetToolTip(ButPoule5, strToolTip5)
      strToolTip6 = Ret_str_Tips(6) : MestoolTip.SetToolTip(ButPoule6, strToolTipstiragePouleN(6)) : If Trim(strToolTip6) <> "" Then MestoolTip.SetToolTip(ButPoule6, strToolTip6)
      strToolTip7 = Ret_str_Tips(7) : MestoolTip.SetToolTip(ButPoule7, strToolTipstiragePouleN(7)) : If Trim(strToolTip7) <> "" Then MestoolTip.SetToolTip(ButPoule7, strToolTip7)
      strToolTip8 = Ret_str_Tips(8) : MestoolTip.SetToolTip(ButPoule8, strToolTipstiragePouleN(8)) : If Trim(strToolTip8) <> "" Then MestoolTip.SetToolTip(ButPoule8, strToolTip8)

   End Sub
#End Region

#Region "Evènements Form"
   ''' <summary>
   ''' Escape closes the form, which raises FormClosed and saves everything; F9 toggles the
   ''' magnifier form.
   ''' </summary>
   Private Sub Form8Poules_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
      Select Case e.KeyCode()
         Case Keys.Escape
            Me.Close()
         Case Keys.F9
            ' ShowDialog blocks until FormLoupe closes, and it is disposed straight after, so the
            ' next F9 finds IsDisposed and opens a new one; the Else branch closes and disposes an
            ' instance that is still live.
            If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
               frmloupe = New FormLoupe()
               frmloupe.ShowDialog()
               frmloupe.Dispose()
            Else
               frmloupe.Close()
               frmloupe.Dispose()
            End If
      End Select
   End Sub

   Private Sub Form8Poules_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      ' Set at the start and reset to False in FormClosed.
      Poule = True
      ' The form stays hidden while it is laid out and filled, and it is shown at the end of Load.
      ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
      ' AjusteAffichageTabs has maximized it.
      Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
      Me.Hide()

      AjusteAffichageTabs(Me) 'Ajuste l'affichage

      Me.Text = Me.Text

      ' A 20-second pop delay keeps multi-line result tooltips readable, and ShowAlways shows them
      ' even when the form is not the active window.
      MestoolTip.AutoPopDelay = 20000
      MestoolTip.InitialDelay = 100
      MestoolTip.ReshowDelay = 50
      MestoolTip.ShowAlways = True

      'Set up ToolTip text for object
      MestoolTip.SetToolTip(PictPrintIcon, TabLangCur(315))
      MestoolTip.SetToolTip(PictPrintMulti, TabLangCur(316))

      LabClassement.Text = TabLangCur(52)
      LabVainqueur.Text = TabLangCur(56)
      ' Every box is emptied first, so after the restore below only values held in the saved slots
      ' appear.
      EffaceCTRLTEXTES(Me)
      AffichePanelEnregistré()

      ' TypTabDePoules is False only for the ChargegTabresults call; each pool and match handler
      ' sets it True again before its own work.
      TypTabDePoules = False
      ChargegTabresults(Tab8DRresults)
      TypTabDePoules = True

      'Met les codes des poules
      If Len(strCodeDuTableauDePoulesEnCours) = 8 Then 'au cas ou le code ne serait pas bon
         ButPoule1.Tag = Mid(strCodeDuTableauDePoulesEnCours, 1, 1)
         ButPoule2.Tag = Mid(strCodeDuTableauDePoulesEnCours, 2, 1)
         ButPoule3.Tag = Mid(strCodeDuTableauDePoulesEnCours, 3, 1)
         ButPoule4.Tag = Mid(strCodeDuTableauDePoulesEnCours, 4, 1)
         ButPoule5.Tag = Mid(strCodeDuTableauDePoulesEnCours, 5, 1)
         ButPoule6.Tag = Mid(strCodeDuTableauDePoulesEnCours, 6, 1)
         ButPoule7.Tag = Mid(strCodeDuTableauDePoulesEnCours, 7, 1)
         ButPoule8.Tag = Mid(strCodeDuTableauDePoulesEnCours, 8, 1)
      Else
         ' With a code of the wrong length every tag is "0", so no pool button opens a form.
         ButPoule1.Tag = "0"
         ButPoule2.Tag = "0"
         ButPoule3.Tag = "0"
         ButPoule4.Tag = "0"
         ButPoule5.Tag = "0"
         ButPoule6.Tag = "0"
         ButPoule7.Tag = "0"
         ButPoule8.Tag = "0"
      End If

      ' Leaves the caret at the start of the first box with nothing selected.
      TextBox1.Focus()
      TextBox1.SelectionStart = 0
      TextBox1.SelectionLength = 0
      'Affecte les ToolTipText des boutons
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()


      'Centrer
      PictPrintIcon.Width = 34
      PictPrintIcon.Height = 30
      ' The icon size is fixed just before centring, so the layout is computed from 34 by 30.
      Centre_Ctrl1_Ctrl2(Me, "ButRéseau", "PictPrintIcon", "LabRGS")
      ' Going through Normal before Maximized makes the maximise take effect, because setting
      ' WindowState to its current value does nothing.
      If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
   End Sub

   ''' <summary>
   ''' Opens the pool form matching type code srtFrm as a modal dialog while this form is hidden,
   ''' then disposes it and shows this form maximised again. The current pool number is stored
   ''' first, even for an unknown code; an unknown code exits before the form is hidden.
   ''' </summary>
   Private Sub LancePoule(ByVal srtFrm As String, ByVal strNum As String)
      int_num_de_Poule_en_cours = strNum
      Dim FRMencours As System.Windows.Forms.Form
      Select Case srtFrm
         Case "2" : FRMencours = New FormIIspécial()
         Case "3" : FRMencours = New Form3spécial()
         Case "4" : FRMencours = New Form4spécial()
         Case "5" : FRMencours = New Form5spécial()
         Case "6" : FRMencours = New Form6spécial()
         Case Else : Exit Sub
      End Select
      Me.Hide()
      FRMencours.ShowDialog()
      FRMencours.Dispose()
      Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized

   End Sub

   ''' <summary>
   ''' After the pool form closes, the pool leader in strPremierDeLaPouleEnCours fills TextBox1, the
   ''' red side of match 1; the colours are then refreshed and the panel is saved. The other seven
   ''' pool buttons follow the same sequence.
   ''' </summary>
   Private Sub ButPoule1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule1.Click
      TypTabDePoules = True
      LancePoule(ButPoule1.Tag, "1")
      TextBox1.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Pool 2 fills TextBox2, the white side of match 1.
   ''' </summary>
   Private Sub ButPoule2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule2.Click
      TypTabDePoules = True
      LancePoule(ButPoule2.Tag, "2")
      TextBox2.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Pool 3 fills TextBox3, the red side of match 2.
   ''' </summary>
   Private Sub ButPoule3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule3.Click
      TypTabDePoules = True
      LancePoule(ButPoule3.Tag, "3")
      TextBox3.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Pool 4 fills TextBox4, the white side of match 2.
   ''' </summary>
   Private Sub ButPoule4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule4.Click
      TypTabDePoules = True
      LancePoule(ButPoule4.Tag, "4")
      TextBox4.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Pool 5 fills TextBox5, the red side of match 3.
   ''' </summary>
   Private Sub ButPoule5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule5.Click
      TypTabDePoules = True
      LancePoule(ButPoule5.Tag, "5")
      TextBox5.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Pool 6 fills TextBox6, the white side of match 3.
   ''' </summary>
   Private Sub ButPoule6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule6.Click
      TypTabDePoules = True
      LancePoule(ButPoule6.Tag, "6")
      TextBox6.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Pool 7 fills TextBox7, the red side of match 4.
   ''' </summary>
   Private Sub ButPoule7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule7.Click
      TypTabDePoules = True
      LancePoule(ButPoule7.Tag, "7")
      TextBox7.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Pool 8 fills TextBox8, the white side of match 4.
   ''' </summary>
   Private Sub ButPoule8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPoule8.Click
      TypTabDePoules = True
      LancePoule(ButPoule8.Tag, "8")
      TextBox8.Text = strPremierDeLaPouleEnCours
      Charge_Les_ToolsTips_Des_Résultats_Déjà_Enregistrés()
      SauvePanel()
   End Sub

   ''' <summary>
   ''' Opens the scoreboard chosen by gTab(5) as a modal dialog and disposes it, for values 1 to 4;
   ''' any other value opens nothing. The names come in through NomduRouge and NomDuBlanc set by the
   ''' caller, and the result comes back through NomDuVainqueur, the points and MatchAnnulé.
   ''' </summary>
   Private Sub Lance_Match()

      Dim FRMencours As System.Windows.Forms.Form
      Dim frmMch1D As FormMatchDuoDéc1024, Frmch As FormMatchFighting1024, frmMchBIS As FormMatchFightingBIS, FrmMchNewa As FormMatchNewaza1024 'form supplémentaire 1024, car héritage limité et cela provoquerait un code dupliqué

      Select Case gTab(5)
         Case 1
            FRMencours = New Windows.Forms.Form
            ' Under the old rules the keyboard judo scoreboard always opens; under the new rules
            ' Scoreboard_Judo_Clavier chooses between the keyboard form and FormMatchJUDO1024TER.
            If boolJudoNouvRegle = False Then
               FRMencours = New FormMatchJUDO1024CLAV()
            Else
               If Scoreboard_Judo_Clavier = True Then
                  FRMencours = New FormMatchJUDO1024CLAV()
               Else
                  FRMencours = New FormMatchJUDO1024TER()
               End If
            End If

            FRMencours.ShowDialog()
            FRMencours.Dispose()
         Case 2
            frmMch1D = New FormMatchDuoDéc1024()
            frmMch1D.ShowDialog()
            frmMch1D.Dispose()
         Case 3
            ' Only "FR" selects FormMatchFighting1024; any other value, empty included, opens
            ' FormMatchFightingBIS.
            Select Case ScoreboardFigth
               Case "FR"
                  Frmch = New FormMatchFighting1024()
                  Frmch.ShowDialog()
                  Frmch.Dispose()
               Case Else
                  frmMchBIS = New FormMatchFightingBIS()
                  frmMchBIS.ShowDialog()
                  frmMchBIS.Dispose()
            End Select
         Case 4
            FrmMchNewa = New FormMatchNewaza1024()
            FrmMchNewa.ShowDialog()
            FrmMchNewa.Dispose()
      End Select

      ' The loser is found by matching the winner's name against the two names set by the caller.
      ' White is tested first, so with two equal names the loser gets the red name, which is the
      ' same text; a winner matching neither name leaves NomDuPerdant at its previous value.
      Select Case NomDuVainqueur
         Case NomDuBlanc
            NomDuPerdant = NomduRouge
         Case NomduRouge
            NomDuPerdant = NomDuBlanc
      End Select

   End Sub

   ''' <summary>
   ''' Match 1: TextBox1 (red) against TextBox2 (white). The saved match sheet is put back into the
   ''' buffer before the scoreboard opens and is saved only when the match is not cancelled. A
   ''' cancelled match only resets MatchAnnulé, so the next match starts uncancelled and the panel
   ''' stays as it was.
   ''' </summary>
   Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
      TypTabDePoules = True
      RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(1)
      NomduRouge = TextBox1.Text
      NomDuBlanc = TextBox2.Text
      NumMatch = "1"
      Lance_Match()
      If MatchAnnulé = True Then
         MatchAnnulé = False
      Else
         SaveFeuilleDeMatchDeTABFINAL_noMatch(1)
         ' The winner moves to TextBox9, the red side of match 5, and the loser goes to ranking
         ' box TextBox77. The score is stored as winner points then loser points in both Tag and
         ' Text, so 10 and 0 give "10 / 0".
         TextBox9.Text = NomDuVainqueur
         TextBox77.Text = NomDuPerdant
         TextBox50.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox50.Text = PointsDuVainqueur & " / " & PointsDuPerdant
         SauvePanel()
      End If

   End Sub

   ''' <summary>
   ''' Match 2: TextBox3 against TextBox4; the winner goes to TextBox10, the white side of match 5,
   ''' and the loser to ranking box TextBox78.
   ''' </summary>
   Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
      TypTabDePoules = True
      RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(2)
      NomduRouge = TextBox3.Text
      NomDuBlanc = TextBox4.Text
      NumMatch = "2"
      Lance_Match()
      If MatchAnnulé = True Then
         MatchAnnulé = False
      Else
         SaveFeuilleDeMatchDeTABFINAL_noMatch(2)
         TextBox10.Text = NomDuVainqueur
         TextBox78.Text = NomDuPerdant
         TextBox51.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox51.Text = PointsDuVainqueur & " / " & PointsDuPerdant
         SauvePanel()
      End If
   End Sub

   ''' <summary>
   ''' Match 3: TextBox5 against TextBox6; the winner goes to TextBox11, the red side of match 6,
   ''' and the loser to TextBox16, which is saved in gTab(281) and gTab(1506).
   ''' </summary>
   Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
      TypTabDePoules = True
      RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(3)
      NomduRouge = TextBox5.Text
      NomDuBlanc = TextBox6.Text
      NumMatch = "3"
      Lance_Match()
      If MatchAnnulé = True Then
         MatchAnnulé = False
      Else
         SaveFeuilleDeMatchDeTABFINAL_noMatch(3)
         TextBox11.Text = NomDuVainqueur
         TextBox16.Text = NomDuPerdant
         TextBox52.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox52.Text = PointsDuVainqueur & " / " & PointsDuPerdant
         SauvePanel()
      End If
   End Sub

   ''' <summary>
   ''' Match 4: TextBox7 against TextBox8; the winner goes to TextBox12, the white side of match 6,
   ''' and the loser to TextBox17, which is saved in gTab(282) and gTab(1507).
   ''' </summary>
   Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
      TypTabDePoules = True
      RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(4)
      NomduRouge = TextBox7.Text
      NomDuBlanc = TextBox8.Text
      NumMatch = "4"
      Lance_Match()
      If MatchAnnulé = True Then
         MatchAnnulé = False
      Else
         SaveFeuilleDeMatchDeTABFINAL_noMatch(4)
         TextBox12.Text = NomDuVainqueur
         TextBox17.Text = NomDuPerdant
         TextBox53.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox53.Text = PointsDuVainqueur & " / " & PointsDuPerdant
         SauvePanel()
      End If
   End Sub

   ''' <summary>
   ''' Match 5: TextBox9 against TextBox10; the winner goes to TextBox13, the red side of the final,
   ''' and the loser to ranking box TextBox75.
   ''' </summary>
   Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
      TypTabDePoules = True
      RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(5)
      NomduRouge = TextBox9.Text
      NomDuBlanc = TextBox10.Text
      NumMatch = "5"
      Lance_Match()
      If MatchAnnulé = True Then
         MatchAnnulé = False
      Else
         SaveFeuilleDeMatchDeTABFINAL_noMatch(5)
         TextBox13.Text = NomDuVainqueur
         TextBox54.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox54.Text = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox75.Text = NomDuPerdant
         SauvePanel()
      End If
   End Sub

   ''' <summary>
   ''' Match 6: TextBox11 against TextBox12; the winner goes to TextBox14, the white side of the
   ''' final, and the loser to ranking box TextBox76.
   ''' </summary>
   Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
      TypTabDePoules = True
      RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(6)
      NomduRouge = TextBox11.Text
      NomDuBlanc = TextBox12.Text
      NumMatch = "6"
      Lance_Match()
      If MatchAnnulé = True Then
         MatchAnnulé = False
      Else
         SaveFeuilleDeMatchDeTABFINAL_noMatch(6)
         TextBox14.Text = NomDuVainqueur
         TextBox55.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox55.Text = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox76.Text = NomDuPerdant
         SauvePanel()
      End If
   End Sub

   ''' <summary>
   ''' Final, match 7: TextBox13 against TextBox14; the winner fills both TextBox15 and the first
   ''' ranking box TextBox73, and the loser fills TextBox74.
   ''' </summary>
   Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
      TypTabDePoules = True
      RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(7)
      NomduRouge = TextBox13.Text
      NomDuBlanc = TextBox14.Text
      NumMatch = "7"
      Lance_Match()
      If MatchAnnulé = True Then
         MatchAnnulé = False
      Else
         SaveFeuilleDeMatchDeTABFINAL_noMatch(7)
         TextBox15.Text = NomDuVainqueur
         TextBox56.Tag = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox56.Text = PointsDuVainqueur & " / " & PointsDuPerdant
         TextBox73.Text = NomDuVainqueur
         TextBox74.Text = NomDuPerdant
         SauvePanel()
      End If
   End Sub

#End Region

   ''' <summary>
   ''' In trial mode only a localised message is shown. Otherwise a Report8x5 is cleared, then
   ''' filled with the header, the localised column labels, the six ranking boxes, the bracket and
   ''' the pool rosters, and shown in a modal viewer. The wait cursor stays until the viewer closes,
   ''' and then both report and viewer are disposed.
   ''' </summary>
   Public Sub PictPrintIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click

      If ModeEssai = True Then MsgBox(TabLangCur(210)) : Exit Sub

      Dim Form1 As Form2
      Dim Rep As New Report8x5

      Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
      Form1 = New Form2

      EffaceDonnéesDsReport(Rep) 'On efface tout ce qui pourrait être affiché dans Crystal Report

      MetChDansItem(NomCat, 71, Rep) 'Nom Category
      MetChDansItem(Title, 136, Rep) 'Awarding Tournament
      MetChDansItem(TabLangCur(36), 70, Rep) 'Pool Round / Tableau des Poules

      'Remplir les données concernant le TABLEUR DES POULES.
      MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 72, Rep) 'Date
      MetChDansItem(LibelléCourt, 69, Rep) 'Place

      MetChDansItem(TabLangCur(52), 61, Rep) 'All results / tous les résultats ' Matches plus Poules
      MetChDansItem(TabLangCur(56), 68, Rep) 'THE WINNER / LE VAINQUEUR
      MetChDansItem(TabLangCur(43), 62, Rep) 'Name / Nom
      MetChDansItem(TabLangCur(53), 63, Rep) 'Club /Club
      MetChDansItem(TabLangCur(51), 64, Rep) 'win / vict 
      MetChDansItem(TabLangCur(51), 65, Rep) 'win / vict 
      MetChDansItem(TabLangCur(54), 66, Rep) 'Score /Score 
      MetChDansItem(TabLangCur(54), 67, Rep) 'Score /Score 

      'Classement
      MetChDansItem(TextBox73.Text, 55, Rep)
      MetChDansItem(TextBox74.Text, 56, Rep)
      MetChDansItem(TextBox75.Text, 57, Rep)
      MetChDansItem(TextBox76.Text, 58, Rep)
      MetChDansItem(TextBox77.Text, 59, Rep)
      MetChDansItem(TextBox78.Text, 60, Rep)

      RemplitRésults((Rep))
      Place_Les_Noms_Des_Poules((Rep))
      Form1.CrystalReportViewer1.ReportSource = Rep
      Form1.ShowDialog()
      Cursor.Current = System.Windows.Forms.Cursors.Default
      Rep.Dispose()
      Form1.Dispose()
   End Sub
   ''' <summary>
   ''' Writes the fifteen bracket names and the seven scores into report items. The item numbers
   ''' match the rows of Tab8x5report, so row {0, 1, 2, 73} stands for TextBox1, TextBox2, the
   ''' winner TextBox9 and the score TextBox50 of match 1.
   ''' </summary>
   Private Sub RemplitRésults(ByVal Rep As Object)
      MetChDansItem(TextBox1.Text, 0, Rep)
      MetChDansItem(TextBox2.Text, 1, Rep)
      MetChDansItem(TextBox3.Text, 3, Rep)
      MetChDansItem(TextBox4.Text, 4, Rep)
      MetChDansItem(TextBox5.Text, 6, Rep)
      MetChDansItem(TextBox6.Text, 7, Rep)
      MetChDansItem(TextBox7.Text, 9, Rep)
      MetChDansItem(TextBox8.Text, 10, Rep)
      MetChDansItem(TextBox9.Text, 2, Rep)
      MetChDansItem(TextBox10.Text, 5, Rep)
      MetChDansItem(TextBox11.Text, 8, Rep)
      MetChDansItem(TextBox12.Text, 11, Rep)
      MetChDansItem(TextBox13.Text, 12, Rep)
      MetChDansItem(TextBox14.Text, 13, Rep)
      MetChDansItem(TextBox15.Text, 14, Rep)
      MetChDansItem(TextBox50.Text, 73, Rep)
      MetChDansItem(TextBox51.Text, 75, Rep)
      MetChDansItem(TextBox52.Text, 77, Rep)
      MetChDansItem(TextBox53.Text, 79, Rep)
      MetChDansItem(TextBox54.Text, 74, Rep)
      MetChDansItem(TextBox55.Text, 78, Rep)
      MetChDansItem(TextBox56.Text, 76, Rep)
   End Sub

   ''' <summary>
   ''' For each pool N, reads the record at gTab(404 + N) when it is not blank and needs at least 13
   ''' '@' fields; otherwise it blanks the six heading items and takes the names from the draw
   ''' arrayTabTirageDePouleN(N). Each pool's items are five higher than the previous pool's, except
   ''' the sixth of each group, which counts down from 135 and up from 120.
   ''' </summary>
   Private Sub Place_Les_Noms_Des_Poules(ByVal Rep As Object)
      Dim Temp() As String
      If Trim(gTab(405)) <> "" Then
         Temp = Split(gTab(405), "@")
         ' Fields 1 to 6 go through strInvTiretChiffre into items 80 to 84 and 135 for pool 1.
         MetChDansItem(strInvTiretChiffre(Temp(1)), 80, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 81, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 82, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 83, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 84, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 135, Rep)
         ' Fields 7 to 12 fill items 15 to 19 and 120 in the field order 10, 8, 7, 9, 11, 12; for
         ' example field 10 lands in item 15.
         MetChDansItem(Temp(7), 17, Rep)
         MetChDansItem(Temp(8), 16, Rep)
         MetChDansItem(Temp(9), 18, Rep)
         MetChDansItem(Temp(10), 15, Rep)
         MetChDansItem(Temp(11), 19, Rep)
         MetChDansItem(Temp(12), 120, Rep)
         Array.Clear(Temp, 0, UBound(Temp))
      Else
         MetChDansItem("", 80, Rep)
         MetChDansItem("", 81, Rep)
         MetChDansItem("", 82, Rep)
         MetChDansItem("", 83, Rep)
         MetChDansItem("", 84, Rep)
         MetChDansItem("", 135, Rep)
         ' Without a record, draw fields 1 to 6 go in plain order into items 15 to 19 and 120.
         Temp = arrayTabTirageDePouleN(1)
         MetChDansItem(Temp(1), 15, Rep)
         MetChDansItem(Temp(2), 16, Rep)
         MetChDansItem(Temp(3), 17, Rep)
         MetChDansItem(Temp(4), 18, Rep)
         MetChDansItem(Temp(5), 19, Rep)
         MetChDansItem(Temp(6), 120, Rep)
      End If

      ' Pool 2 uses items 85 to 89 and 134 for the headings, and 20 to 24 and 121 for the names.
      If Trim(gTab(406)) <> "" Then
         Temp = Split(gTab(406), "@")
         MetChDansItem(strInvTiretChiffre(Temp(1)), 85, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 86, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 87, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 88, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 89, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 134, Rep)
         MetChDansItem(Temp(7), 22, Rep)
         MetChDansItem(Temp(8), 21, Rep)
         MetChDansItem(Temp(9), 23, Rep)
         MetChDansItem(Temp(10), 20, Rep)
         MetChDansItem(Temp(11), 24, Rep)
         MetChDansItem(Temp(12), 121, Rep)
         Array.Clear(Temp, 0, UBound(Temp))
      Else
         MetChDansItem("", 85, Rep)
         MetChDansItem("", 86, Rep)
         MetChDansItem("", 87, Rep)
         MetChDansItem("", 88, Rep)
         MetChDansItem("", 89, Rep)
         MetChDansItem("", 134, Rep)
         Temp = arrayTabTirageDePouleN(2)
         MetChDansItem(Temp(1), 20, Rep)
         MetChDansItem(Temp(2), 21, Rep)
         MetChDansItem(Temp(3), 22, Rep)
         MetChDansItem(Temp(4), 23, Rep)
         MetChDansItem(Temp(5), 24, Rep)
         MetChDansItem(Temp(6), 121, Rep)
      End If

      ' Pool 3 uses items 90 to 94 and 133, and 25 to 29 and 122.
      If Trim(gTab(407)) <> "" Then
         Temp = Split(gTab(407), "@")
         MetChDansItem(strInvTiretChiffre(Temp(1)), 90, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 91, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 92, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 93, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 94, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 133, Rep)
         MetChDansItem(Temp(7), 27, Rep)
         MetChDansItem(Temp(8), 26, Rep)
         MetChDansItem(Temp(9), 28, Rep)
         MetChDansItem(Temp(10), 25, Rep)
         MetChDansItem(Temp(11), 29, Rep)
         MetChDansItem(Temp(12), 122, Rep)
         Array.Clear(Temp, 0, UBound(Temp))
      Else
         MetChDansItem("", 90, Rep)
         MetChDansItem("", 91, Rep)
         MetChDansItem("", 92, Rep)
         MetChDansItem("", 93, Rep)
         MetChDansItem("", 94, Rep)
         MetChDansItem("", 133, Rep)
         Temp = arrayTabTirageDePouleN(3)
         MetChDansItem(Temp(1), 25, Rep)
         MetChDansItem(Temp(2), 26, Rep)
         MetChDansItem(Temp(3), 27, Rep)
         MetChDansItem(Temp(4), 28, Rep)
         MetChDansItem(Temp(5), 29, Rep)
         MetChDansItem(Temp(6), 122, Rep)
      End If

      ' Pool 4 uses items 95 to 99 and 132, and 30 to 34 and 123.
      If Trim(gTab(408)) <> "" Then
         Temp = Split(gTab(408), "@")
         MetChDansItem(strInvTiretChiffre(Temp(1)), 95, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 96, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 97, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 98, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 99, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 132, Rep)
         MetChDansItem(Temp(7), 32, Rep)
         MetChDansItem(Temp(8), 31, Rep)
         MetChDansItem(Temp(9), 33, Rep)
         MetChDansItem(Temp(10), 30, Rep)
         MetChDansItem(Temp(11), 34, Rep)
         MetChDansItem(Temp(12), 123, Rep)
      Else
         MetChDansItem("", 95, Rep)
         MetChDansItem("", 96, Rep)
         MetChDansItem("", 97, Rep)
         MetChDansItem("", 98, Rep)
         MetChDansItem("", 99, Rep)
         MetChDansItem("", 132, Rep)
         Temp = arrayTabTirageDePouleN(4)
         MetChDansItem(Temp(1), 30, Rep)
         MetChDansItem(Temp(2), 31, Rep)
         MetChDansItem(Temp(3), 32, Rep)
         MetChDansItem(Temp(4), 33, Rep)
         MetChDansItem(Temp(5), 34, Rep)
         MetChDansItem(Temp(6), 123, Rep)
      End If

      ' Pool 5 uses items 100 to 104 and 131, and 35 to 39 and 124.
      If Trim(gTab(409)) <> "" Then
         Temp = Split(gTab(409), "@")
         MetChDansItem(strInvTiretChiffre(Temp(1)), 100, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 101, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 102, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 103, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 104, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 131, Rep)
         MetChDansItem(Temp(7), 37, Rep)
         MetChDansItem(Temp(8), 36, Rep)
         MetChDansItem(Temp(9), 38, Rep)
         MetChDansItem(Temp(10), 35, Rep)
         MetChDansItem(Temp(11), 39, Rep)
         MetChDansItem(Temp(12), 124, Rep)
         Array.Clear(Temp, 0, UBound(Temp))
      Else
         MetChDansItem("", 100, Rep)
         MetChDansItem("", 101, Rep)
         MetChDansItem("", 102, Rep)
         MetChDansItem("", 103, Rep)
         MetChDansItem("", 104, Rep)
         MetChDansItem("", 131, Rep)
         Temp = arrayTabTirageDePouleN(5)
         MetChDansItem(Temp(1), 35, Rep)
         MetChDansItem(Temp(2), 36, Rep)
         MetChDansItem(Temp(3), 37, Rep)
         MetChDansItem(Temp(4), 38, Rep)
         MetChDansItem(Temp(5), 39, Rep)
         MetChDansItem(Temp(6), 124, Rep)
      End If

      ' Pool 6 uses items 105 to 109 and 130, and 40 to 44 and 125.
      If Trim(gTab(410)) <> "" Then
         Temp = Split(gTab(410), "@")
         MetChDansItem(strInvTiretChiffre(Temp(1)), 105, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 106, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 107, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 108, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 109, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 130, Rep)
         MetChDansItem(Temp(7), 42, Rep)
         MetChDansItem(Temp(8), 41, Rep)
         MetChDansItem(Temp(9), 43, Rep)
         MetChDansItem(Temp(10), 40, Rep)
         MetChDansItem(Temp(11), 44, Rep)
         MetChDansItem(Temp(12), 125, Rep)
         Array.Clear(Temp, 0, UBound(Temp))
      Else
         MetChDansItem("", 105, Rep)
         MetChDansItem("", 106, Rep)
         MetChDansItem("", 107, Rep)
         MetChDansItem("", 108, Rep)
         MetChDansItem("", 109, Rep)
         MetChDansItem("", 130, Rep)
         Temp = arrayTabTirageDePouleN(6)
         MetChDansItem(Temp(1), 40, Rep)
         MetChDansItem(Temp(2), 41, Rep)
         MetChDansItem(Temp(3), 42, Rep)
         MetChDansItem(Temp(4), 43, Rep)
         MetChDansItem(Temp(5), 44, Rep)
         MetChDansItem(Temp(6), 125, Rep)
      End If

      ' Pool 7 uses items 110 to 114 and 129, and 45 to 49 and 126.
      If Trim(gTab(411)) <> "" Then
         Temp = Split(gTab(411), "@")
         MetChDansItem(strInvTiretChiffre(Temp(1)), 110, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 111, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 112, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 113, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 114, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 129, Rep)
         MetChDansItem(Temp(7), 47, Rep)
         MetChDansItem(Temp(8), 46, Rep)
         MetChDansItem(Temp(9), 48, Rep)
         MetChDansItem(Temp(10), 45, Rep)
         MetChDansItem(Temp(11), 49, Rep)
         MetChDansItem(Temp(12), 126, Rep)
         Array.Clear(Temp, 0, UBound(Temp))
      Else
         MetChDansItem("", 110, Rep)
         MetChDansItem("", 111, Rep)
         MetChDansItem("", 112, Rep)
         MetChDansItem("", 113, Rep)
         MetChDansItem("", 114, Rep)
         MetChDansItem("", 129, Rep)
         Temp = arrayTabTirageDePouleN(7)
         MetChDansItem(Temp(1), 45, Rep)
         MetChDansItem(Temp(2), 46, Rep)
         MetChDansItem(Temp(3), 47, Rep)
         MetChDansItem(Temp(4), 48, Rep)
         MetChDansItem(Temp(5), 49, Rep)
         MetChDansItem(Temp(6), 126, Rep)
      End If

      ' Pool 8 uses items 115 to 119 and 128, and 50 to 54 and 127.
      If Trim(gTab(412)) <> "" Then
         Temp = Split(gTab(412), "@")
         MetChDansItem(strInvTiretChiffre(Temp(1)), 115, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(2)), 116, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(3)), 117, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(4)), 118, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(5)), 119, Rep)
         MetChDansItem(strInvTiretChiffre(Temp(6)), 128, Rep)
         MetChDansItem(Temp(7), 52, Rep)
         MetChDansItem(Temp(8), 51, Rep)
         MetChDansItem(Temp(9), 53, Rep)
         MetChDansItem(Temp(10), 50, Rep)
         MetChDansItem(Temp(11), 54, Rep)
         MetChDansItem(Temp(12), 127, Rep)
         Array.Clear(Temp, 0, UBound(Temp))
      Else
         MetChDansItem("", 115, Rep)
         MetChDansItem("", 116, Rep)
         MetChDansItem("", 117, Rep)
         MetChDansItem("", 118, Rep)
         MetChDansItem("", 119, Rep)
         MetChDansItem("", 128, Rep)
         Temp = arrayTabTirageDePouleN(8)
         MetChDansItem(Temp(1), 50, Rep)
         MetChDansItem(Temp(2), 51, Rep)
         MetChDansItem(Temp(3), 52, Rep)
         MetChDansItem(Temp(4), 53, Rep)
         MetChDansItem(Temp(5), 54, Rep)
         MetChDansItem(Temp(6), 127, Rep)
      End If
   End Sub

   ''' <summary>
   ''' Delegates entirely to ImprPtsRGC_TabDePoules.
   ''' </summary>
   Private Sub LabRGS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabRGS.Click
      ImprPtsRGC_TabDePoules()

   End Sub

   ''' <summary>
   ''' Prints pools 1 to 8 in order, each through the form type held in its button tag; a pool whose
   ''' tag is not "2" to "6" is skipped.
   ''' </summary>
   Private Sub PictPrintMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintMulti.Click

      Call ImpMultiPoules(sender, e, ButPoule1.Tag, "1")
      Call ImpMultiPoules(sender, e, ButPoule2.Tag, "2")
      Call ImpMultiPoules(sender, e, ButPoule3.Tag, "3")
      Call ImpMultiPoules(sender, e, ButPoule4.Tag, "4")
      Call ImpMultiPoules(sender, e, ButPoule5.Tag, "5")
      Call ImpMultiPoules(sender, e, ButPoule6.Tag, "6")
      Call ImpMultiPoules(sender, e, ButPoule7.Tag, "7")
      Call ImpMultiPoules(sender, e, ButPoule8.Tag, "8")


   End Sub

   ''' <summary>
   ''' Prints one pool without showing its form: the pool number is stored and boolImpMultiPoules is
   ''' True only while the hidden form loads and prints. An unknown type resets the flag before
   ''' exiting.
   ''' </summary>
   Private Sub ImpMultiPoules(ByVal sender As Object, ByVal e As System.EventArgs, ByVal TypePoule As String, ByVal strNum As String)

      int_num_de_Poule_en_cours = strNum

      boolImpMultiPoules = True
      Select Case TypePoule
         ' The Load handler is called directly because a form that is never shown does not raise
         ' Load; types 2 and 3 print through PictPrintIcon_Click, and types 4 to 6 through
         ' PictureBox1_Click.
         Case "2" : FrmEncoursImp = New FormIIspécial() : FrmEncoursImp.Hide() : FrmEncoursImp.FormIIspécial_Load(sender, e) : FrmEncoursImp.PictPrintIcon_Click(sender, e)
         Case "3" : FrmEncoursImp = New Form3spécial() : FrmEncoursImp.Hide() : FrmEncoursImp.Form3spécial_Load(sender, e) : FrmEncoursImp.PictPrintIcon_Click(sender, e)
         Case "4" : FrmEncoursImp = New Form4spécial() : FrmEncoursImp.Hide() : FrmEncoursImp.Form4spécial_Load(sender, e) : FrmEncoursImp.PictureBox1_Click(sender, e)
         Case "5" : FrmEncoursImp = New Form5spécial() : FrmEncoursImp.Hide() : FrmEncoursImp.Form5spécial_Load(sender, e) : FrmEncoursImp.PictureBox1_Click(sender, e)
         Case "6" : FrmEncoursImp = New Form6spécial() : FrmEncoursImp.Hide() : FrmEncoursImp.Form6spécial_Load(sender, e) : FrmEncoursImp.PictureBox1_Click(sender, e)
         Case Else : boolImpMultiPoules = False : Exit Sub
      End Select
      ' The form is closed and the flag cleared before disposal, so the flag is not left set after
      ' this pool.
      FrmEncoursImp.close()

      boolImpMultiPoules = False
      FrmEncoursImp.Dispose()
   End Sub

End Class
