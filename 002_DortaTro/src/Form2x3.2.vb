' Loads and stores the form's pool boxes through fixed slots of the shared gTab array. It ranks
' the three fighters of a pool in normal and team mode, fills the podium boxes, records single
' match results and prints the pool sheet. AfficheMatchesEnregistrés and SauveMatches are mirror
' copies between the text boxes and gTab, so a slot added to one must be added to the other.
' RangeDonDansPoule2x3DRresults and CalcSP both call SauveMatches, which is how box edits reach
' gTab before SavegTabDnsFich writes it out. CalcSP builds its normal-mode decision table from
' gTab rather than from the boxes, so the order of saving and ranking matters, and the score
' button runs it twice.
Partial Public Class Form2x3
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Fills the boxes from gTab slots 266 to 367, group by group; every slot read here must be the
   ''' same slot SauveMatches writes for that box, or values move between boxes on the next load.
   ''' </summary>
   Private Sub AfficheMatchesEnregistrés()
       '---------------------------------------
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

       ' Slots 280 and 281 lie between these groups and are neither read here nor written by
       ' SauveMatches.
       TextBox17.Text = gTab(282)
       TextBox18.Text = gTab(283)

       '---Page3
       TextBox34.Text = gTab(299)
       TextBox35.Text = gTab(300)
       TextBox36.Text = gTab(301)

       TextBox37.Text = gTab(302)
       TextBox38.Text = gTab(303)
       TextBox39.Text = gTab(304)
       TextBox40.Text = gTab(305)
       TextBox41.Text = gTab(306)
       TextBox42.Text = gTab(307)

       TextBox43.Text = gTab(308)
       TextBox44.Text = gTab(309)

       TextBox45.Text = gTab(310)
       TextBox46.Text = gTab(311)

       TextBox47.Text = gTab(312)
       TextBox48.Text = gTab(313)

       '---------------------------------- Poule 3 en N
       TextBox67.Text = gTab(332)
       TextBox68.Text = gTab(333)
       TextBox69.Text = gTab(334)
       TextBox73.Text = gTab(338)
       TextBox74.Text = gTab(339)
       TextBox75.Text = gTab(340)
       TextBox79.Text = gTab(344)
       TextBox80.Text = gTab(345)
       TextBox81.Text = gTab(346)

       ' From slot 347 on, the slots run one after another while the box numbers jump in steps of
       ' five, so in this group the slot cannot be derived from the box number.
       TextBox107.Text = gTab(347)
       TextBox108.Text = gTab(348)
       TextBox112.Text = gTab(349)
       TextBox113.Text = gTab(350)
       TextBox117.Text = gTab(351)
       TextBox118.Text = gTab(352)


       TextBox137.Text = gTab(353)
       TextBox138.Text = gTab(354)
       TextBox142.Text = gTab(355)
       TextBox143.Text = gTab(356)
       TextBox147.Text = gTab(357)
       TextBox148.Text = gTab(358)

       TextBox167.Text = gTab(359)
       TextBox168.Text = gTab(360)
       TextBox169.Text = gTab(361)
       TextBox173.Text = gTab(362)
       TextBox174.Text = gTab(363)
       TextBox175.Text = gTab(364)
       TextBox179.Text = gTab(365)
       TextBox180.Text = gTab(366)
       TextBox181.Text = gTab(367)
   End Sub

   ''' <summary>
   ''' Reverse of AfficheMatchesEnregistrés: writes each listed box into the gTab slot it is loaded
   ''' from. It only updates the array in memory; the caller still has to write gTab to file.
   ''' </summary>
   Private Sub SauveMatches()
       '----------------------------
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


       gTab(282) = TextBox17.Text
       gTab(283) = TextBox18.Text

       '---Page3
       gTab(299) = TextBox34.Text
       gTab(300) = TextBox35.Text
       gTab(301) = TextBox36.Text

       gTab(302) = TextBox37.Text
       gTab(303) = TextBox38.Text
       gTab(304) = TextBox39.Text
       gTab(305) = TextBox40.Text
       gTab(306) = TextBox41.Text
       gTab(307) = TextBox42.Text

       gTab(308) = TextBox43.Text
       gTab(309) = TextBox44.Text

       gTab(310) = TextBox45.Text
       gTab(311) = TextBox46.Text

       gTab(312) = TextBox47.Text
       gTab(313) = TextBox48.Text

       '------------------------------- Poule 3
       gTab(332) = TextBox67.Text
       gTab(333) = TextBox68.Text
       gTab(334) = TextBox69.Text
       gTab(338) = TextBox73.Text
       gTab(339) = TextBox74.Text
       gTab(340) = TextBox75.Text
       gTab(344) = TextBox79.Text
       gTab(345) = TextBox80.Text
       gTab(346) = TextBox81.Text

       gTab(347) = TextBox107.Text
       gTab(348) = TextBox108.Text
       gTab(349) = TextBox112.Text
       gTab(350) = TextBox113.Text
       gTab(351) = TextBox117.Text
       gTab(352) = TextBox118.Text

       gTab(353) = TextBox137.Text
       gTab(354) = TextBox138.Text
       gTab(355) = TextBox142.Text
       gTab(356) = TextBox143.Text
       gTab(357) = TextBox147.Text
       gTab(358) = TextBox148.Text

       gTab(359) = TextBox167.Text
       gTab(360) = TextBox168.Text
       gTab(361) = TextBox169.Text
       gTab(362) = TextBox173.Text
       gTab(363) = TextBox174.Text
       gTab(364) = TextBox175.Text
       gTab(365) = TextBox179.Text
       gTab(366) = TextBox180.Text
       gTab(367) = TextBox181.Text
   End Sub


   ''' <summary>
   ''' Records one match in row NoMatch - 1 of Tab2x3DRresults, so NoMatch is 1-based; e.g. match 3
   ''' goes to row 2. Names, winner and points come from shared variables, which must be set before
   ''' the call.
   ''' </summary>
   Private Sub RangeDonDansPoule2x3DRresults(ByVal NoMatch As Integer)
       '-------------------------------------------
       Tab2x3DRresults(NoMatch - 1, 0) = NomduRouge
       Tab2x3DRresults(NoMatch - 1, 1) = NomDuBlanc

       ' Select Case takes the first matching branch, so if both names are equal the red branch is
       ' used. If the winner equals neither name, only the names are written and columns 2 to 5
       ' keep what the row held before.
       Select Case NomDuVainqueur
           Case NomduRouge
               Tab2x3DRresults(NoMatch - 1, 2) = "1" 'Victoire
               Tab2x3DRresults(NoMatch - 1, 3) = "0" 'Défaite
               ' Column 4 is the winner's points and column 5 the loser's, whichever colour won;
               ' only the flags in columns 2 and 3 tell who that was.
               Tab2x3DRresults(NoMatch - 1, 4) = PointsDuVainqueur
               Tab2x3DRresults(NoMatch - 1, 5) = PointsDuPerdant
           Case NomDuBlanc
               Tab2x3DRresults(NoMatch - 1, 2) = "0" 'Victoire
               Tab2x3DRresults(NoMatch - 1, 3) = "1" 'Défaite
               Tab2x3DRresults(NoMatch - 1, 4) = PointsDuVainqueur
               Tab2x3DRresults(NoMatch - 1, 5) = PointsDuPerdant
       End Select

       ' The results go into gTab first and the boxes afterwards, so if SauveResultsDsgTab uses a
       ' slot that SauveMatches also covers, the box value is the one that reaches the file.
       SauveResultsDsgTab(Tab2x3DRresults)

       ScanPourX(Poule3ABAvanceText, Me)

       ' SauveMatches must come before SavegTabDnsFich; otherwise the box values would reach the
       ' file only on a later save.
       SauveMatches()
       SavegTabDnsFich()
   End Sub

   ''' <summary>
   ''' Builds a Report2x3 from the box texts and shows it in a modal viewer form; each MetChDansItem
   ''' call copies one box text into the report item with the given number.
   ''' </summary>
   Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
       '--------------------------------------------------------------------------------------------------------------------
       If ModeEssai Then '-- Pas d'impression en CLIENT 
           MsgBox(TabLangCur(210), MsgBoxStyle.OkOnly) '-- 210="En mode CLIENT ou DEMO, l'impression n'est pas autorisée."
           Exit Sub
       End If

       ' The wait cursor stays on until the viewer is closed, because it is reset only after
       ' ShowDialog returns.
       System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

       Dim RapportPoules As New Report2x3
       Dim Form2x3ForReport2x3 As New Form2

       '------------------------------ Poule 1
       MetChDansItem(TextBox1.Text, 108, RapportPoules)
       MetChDansItem(TextBox2.Text, 115, RapportPoules)
       MetChDansItem(TextBox3.Text, 116, RapportPoules)
       MetChDansItem(TextBox100.Text, 45, RapportPoules)
       MetChDansItem(TextBox102.Text, 46, RapportPoules)
       MetChDansItem(TextBox103.Text, 47, RapportPoules)

       MetChDansItem(TextBox7.Text, 117, RapportPoules)
       MetChDansItem(TextBox37.Text, 123, RapportPoules)
       MetChDansItem(TextBox12.Text, 119, RapportPoules)
       MetChDansItem(TextBox42.Text, 125, RapportPoules)

       MetChDansItem(TextBox107.Text, 48, RapportPoules)
       MetChDansItem(TextBox137.Text, 53, RapportPoules)

       MetChDansItem(TextBox112.Text, 50, RapportPoules)
       MetChDansItem(TextBox142.Text, 55, RapportPoules)

       '-------------------------------
       MetChDansItem(TextBox8.Text, 118, RapportPoules)
       MetChDansItem(TextBox38.Text, 124, RapportPoules)
       MetChDansItem(TextBox17.Text, 121, RapportPoules)
       MetChDansItem(TextBox47.Text, 127, RapportPoules)

       MetChDansItem(TextBox108.Text, 49, RapportPoules)
       MetChDansItem(TextBox138.Text, 54, RapportPoules)
       MetChDansItem(TextBox117.Text, 51, RapportPoules)
       MetChDansItem(TextBox147.Text, 56, RapportPoules)

       '----------------------------
       MetChDansItem(TextBox13.Text, 120, RapportPoules)
       MetChDansItem(TextBox43.Text, 126, RapportPoules)
       MetChDansItem(TextBox18.Text, 122, RapportPoules)
       MetChDansItem(TextBox48.Text, 128, RapportPoules)
       MetChDansItem(TextBox113.Text, 74, RapportPoules)
       MetChDansItem(TextBox143.Text, 76, RapportPoules)

       MetChDansItem(TextBox118.Text, 52, RapportPoules)
       MetChDansItem(TextBox148.Text, 57, RapportPoules)


       '------------------------------ Poule 3 en Normal
       MetChDansItem(TextBox67.Text, 129, RapportPoules)
       MetChDansItem(TextBox73.Text, 132, RapportPoules)
       MetChDansItem(TextBox68.Text, 130, RapportPoules)
       MetChDansItem(TextBox74.Text, 133, RapportPoules)
       MetChDansItem(TextBox69.Text, 131, RapportPoules)
       MetChDansItem(TextBox75.Text, 134, RapportPoules)

       MetChDansItem(TextBox167.Text, 58, RapportPoules)
       MetChDansItem(TextBox173.Text, 61, RapportPoules)

       MetChDansItem(TextBox168.Text, 59, RapportPoules)
       MetChDansItem(TextBox174.Text, 62, RapportPoules)

       MetChDansItem(TextBox169.Text, 60, RapportPoules)
       MetChDansItem(TextBox175.Text, 63, RapportPoules)

       MetChDansItem(TextBox79.Text, 135, RapportPoules)
       MetChDansItem(TextBox80.Text, 136, RapportPoules)
       MetChDansItem(TextBox81.Text, 137, RapportPoules)

       MetChDansItem(TextBox179.Text, 64, RapportPoules)
       MetChDansItem(TextBox180.Text, 65, RapportPoules)
       MetChDansItem(TextBox181.Text, 66, RapportPoules)

       '----------- 1,2 et 3e du PODIUM
       MetChDansItem(TextBox34.Text, 165, RapportPoules)
       MetChDansItem(TextBox35.Text, 166, RapportPoules)
       MetChDansItem(TextBox36.Text, 167, RapportPoules)

       MetChDansItem(TextBox4.Text, 168, RapportPoules)
       MetChDansItem(TextBox10.Text, 173, RapportPoules)
       MetChDansItem(TextBox9.Text, 174, RapportPoules)
       MetChDansItem(TextBox6.Text, 175, RapportPoules)

       MetChDansItem(TextBox5.Text, 176, RapportPoules)
       MetChDansItem(TextBox36.Text, 167, RapportPoules)
       MetChDansItem(TextBox6.Text, 175, RapportPoules)

       MetChDansItem(TextBox14.Text, 192, RapportPoules)
       MetChDansItem(TextBox11.Text, 193, RapportPoules)

       '-----------------------
       MetChDansItem(TextBox39.Text, 177, RapportPoules)
       MetChDansItem(TextBox40.Text, 178, RapportPoules)
       MetChDansItem(TextBox41.Text, 179, RapportPoules)

       '---------------
       MetChDansItem(TextBox44.Text, 184, RapportPoules)
       MetChDansItem(TextBox45.Text, 185, RapportPoules)
       MetChDansItem(TextBox46.Text, 186, RapportPoules)

       MetChDansItem(Labelc3d.Text, 187, RapportPoules)

       ' Translated captions are applied after all box values, just before the report is given to
       ' the viewer.
       TextesTradReportTab2x3(RapportPoules)

       Form2x3ForReport2x3.CrystalReportViewer1.ReportSource = RapportPoules
       Form2x3ForReport2x3.ShowDialog()
       System.Windows.Forms.Cursor.Current = Cursors.Default
       ' The report and viewer form are created on each click and disposed after the dialog
       ' closes, so nothing is kept between prints.
       RapportPoules.Dispose()
       Form2x3ForReport2x3.Dispose()
   End Sub


   ''' <summary>
   ''' Ranks the three fighters of the normal pool (boxes 1 to 3) and of the team pool (boxes 100,
   ''' 102, 103). It writes their places into boxes 79 to 81 and 179 to 181, saves the boxes to gTab
   ''' and puts each pool's third into podium box 45 or 46.
   ''' </summary>
   Private Sub CalcSP()
       '---------------------
       '---------------------------------------------------
       '------------------- Poule 3
       '---------------------------------------------------
       TextBox73.Text = CalcS(Me, 2, 37, 38, 0, 0, 0, 0)
       TextBox74.Text = CalcS(Me, 2, 42, 43, 0, 0, 0, 0)
       TextBox75.Text = CalcS(Me, 2, 47, 48, 0, 0, 0, 0)

       ' The team rows use the same CalcS calls with box numbers raised by 100, e.g. 37 and 38
       ' become 137 and 138.
       TextBox173.Text = CalcS(Me, 2, 137, 138, 0, 0, 0, 0)
       TextBox174.Text = CalcS(Me, 2, 142, 143, 0, 0, 0, 0)
       TextBox175.Text = CalcS(Me, 2, 147, 148, 0, 0, 0, 0)

       TextBox67.Text = CalcS(Me, 2, 7, 8, 0, 0, 0, 0)
       TextBox68.Text = CalcS(Me, 2, 12, 13, 0, 0, 0, 0)
       TextBox69.Text = CalcS(Me, 2, 17, 18, 0, 0, 0, 0)

       TextBox167.Text = CalcS(Me, 2, 107, 108, 0, 0, 0, 0)
       TextBox168.Text = CalcS(Me, 2, 112, 113, 0, 0, 0, 0)
       TextBox169.Text = CalcS(Me, 2, 117, 118, 0, 0, 0, 0)

       '5) Placement (1,2 ou 3) des nomminés qui sont tous 3 à avoir un nombre égal de victoires

       '----------------- Normal
       Dim f, ScoreP, ScoreP3 As String
       ' f, ScoreP and ScoreP3 keep the plain point totals so they can be put back after Place has
       ' read the combined keys.
       Dim n As Integer
       f = TextBox73.Text
       ' Victories are weighted by 10000 so Place ranks on victories first and points only break
       ' ties; e.g. 2 victories and 15 points give 20015, ahead of 1 victory and 90 points at
       ' 10090. This holds while points stay below 10000.
       TextBox73.Text = IntNz(TextBox67.Text) * 10000 + IntNz(f)
       ScoreP = TextBox74.Text
       TextBox74.Text = IntNz(TextBox68.Text) * 10000 + IntNz(ScoreP)
       ScoreP3 = TextBox75.Text
       TextBox75.Text = IntNz(TextBox69.Text) * 10000 + IntNz(ScoreP3) '10000 pour les points et 1 par victoire

       Dim SortiePlace3 As String 'SortiePlace3 contient les joueurs 1,2,3 ds le désordre qui servent à récupérer les places des joueurs
       ' Place reads the combined keys from boxes 73 to 75; each of the first three characters of
       ' its result is written as one fighter's place.
       SortiePlace3 = Place(Me, 3, 73, 74, 75, 0, 0, 0)

       ' Restoring the totals right after Place keeps the boxes showing points, not the combined
       ' keys.
       TextBox73.Text = f
       TextBox74.Text = ScoreP
       TextBox75.Text = ScoreP3

       TextBox79.Text = Mid$(SortiePlace3, 1, 1)
       TextBox80.Text = Mid$(SortiePlace3, 2, 1)
       TextBox81.Text = Mid$(SortiePlace3, 3, 1)

       '--------- Normalisation de la table
       For n = 0 To 2
           ' This table is filled from gTab, not from the boxes just computed: slot 266+n holds
           ' the name, 332+n the victories and 338+n the points, as SauveMatches stores boxes 1-3,
           ' 67-69 and 73-75. SauveMatches runs only near the end of this method, so a first call
           ' ranks on the previously saved values and a second call on the new ones.
           TabDécisionPouleDe3(n, 0) = gTab(266 + n) ' On calcule son ScoreSP avec ses adversaires comme la vérité absolue qui ne peut être changée 
           TabDécisionPouleDe3(n, 1) = gTab(266 + 66 + n)
           ' Each fighter's two result boxes are the first two of five gTab slots starting at 302:
           ' 302..303 for n=0, 307..308 for n=1, 312..313 for n=2.
           TabDécisionPouleDe3(n, 2) = NbDeFullIpponDansGTabDeXàY(302 + n * 5, 302 + n * 5 + 1)
           TabDécisionPouleDe3(n, 3) = gTab(266 + 72 + n)
       Next

       ' After sorting and breaking equal-victory ties, the place looked up by name replaces the
       ' place Place wrote into boxes 79 to 81 above.
       TrieTabDécisionPouleParNbDeVictoires(TabDécisionPouleDe3)
       Met1VictDePlusAuVainqDeMemeNiveau(TabDécisionPouleDe3)

       TextBox79.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox1.Text)
       TextBox80.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox2.Text)
       TextBox81.Text = chPlaceDuNom(TabDécisionPouleDe3, TextBox3.Text)

       '----------------------------------- EQUIPE
       f = TextBox173.Text
       ' Same victories-times-10000 key for the team rows, built from boxes 167 to 169 and 173 to
       ' 175.
       TextBox173.Text = IntNz(TextBox167.Text) * 10000 + IntNz(f)

       ScoreP = TextBox174.Text
       TextBox174.Text = IntNz(TextBox168.Text) * 10000 + IntNz(ScoreP)

       ScoreP3 = TextBox175.Text
       TextBox175.Text = IntNz(TextBox169.Text) * 10000 + IntNz(ScoreP3)

       SortiePlace3 = Place(Me, 3, 173, 174, 175, 0, 0, 0)

       TextBox173.Text = f
       TextBox174.Text = ScoreP
       TextBox175.Text = ScoreP3

       TextBox179.Text = Mid$(SortiePlace3, 1, 1)
       TextBox180.Text = Mid$(SortiePlace3, 2, 1)
       TextBox181.Text = Mid$(SortiePlace3, 3, 1)

       ' Unlike the normal table, the team table is filled straight from the boxes, so it already
       ' uses the current values on the first call.
       TabDécisionPouleDe3Bis(0, 0) = TextBox100.Text
       TabDécisionPouleDe3Bis(0, 1) = TextBox167.Text

       TabDécisionPouleDe3Bis(0, 2) = "0"
       ' InStr returns the position of "FI" or 0, and a non-zero position counts as true. The
       ' column ends as a count from 0 to 2, and values built by Str carry a leading space, e.g. "
       ' 2" when both boxes contain "FI".
       If InStr(TextBox137.Text, "FI") Then TabDécisionPouleDe3Bis(0, 2) = "1"
       If InStr(TextBox138.Text, "FI") Then TabDécisionPouleDe3Bis(0, 2) = Str(Val(TabDécisionPouleDe3Bis(0, 2)) + 1)
       TabDécisionPouleDe3Bis(0, 3) = TextBox173.Text

       TabDécisionPouleDe3Bis(1, 0) = TextBox102.Text
       TabDécisionPouleDe3Bis(1, 1) = TextBox168.Text
       TabDécisionPouleDe3Bis(1, 2) = "0"
       If InStr(TextBox142.Text, "FI") Then TabDécisionPouleDe3Bis(1, 2) = "1"
       If InStr(TextBox143.Text, "FI") Then TabDécisionPouleDe3Bis(1, 2) = Str(Val(TabDécisionPouleDe3Bis(1, 2)) + 1)
       TabDécisionPouleDe3Bis(1, 3) = TextBox174.Text

       TabDécisionPouleDe3Bis(2, 0) = TextBox103.Text
       TabDécisionPouleDe3Bis(2, 1) = TextBox169.Text
       TabDécisionPouleDe3Bis(2, 2) = "0"
       If InStr(TextBox147.Text, "FI") Then TabDécisionPouleDe3Bis(2, 2) = "1"
       If InStr(TextBox148.Text, "FI") Then TabDécisionPouleDe3Bis(2, 2) = Str(Val(TabDécisionPouleDe3Bis(2, 2)) + 1)
       TabDécisionPouleDe3Bis(2, 3) = TextBox175.Text

       '----------------------------------------
       TrieTabDécisionPouleParNbDeVictoires(TabDécisionPouleDe3Bis)
       Met1VictDePlusAuVainqDeMemeNiveau(TabDécisionPouleDe3Bis)

       ' Team places come from a name lookup in the sorted team table, replacing the characters
       ' Place wrote into boxes 179 to 181.
       TextBox179.Text = chPlaceDuNom(TabDécisionPouleDe3Bis, TextBox100.Text)
       TextBox180.Text = chPlaceDuNom(TabDécisionPouleDe3Bis, TextBox102.Text)
       TextBox181.Text = chPlaceDuNom(TabDécisionPouleDe3Bis, TextBox103.Text)

       ' Saving here puts the new victories, points and places into gTab, which the next call
       ' reads for the normal table.
       SauveMatches()

       '------------------------------------------------------------
       '--------------  3eme du Podium, Poule 3
       '------------------------------------------------------------
       If Trim(TextBox79.Text) = "3" Then TextBox45.Text = TextBox1.Text
       ' If several fighters have place "3", the last one checked wins; if none does, box 45 or 46
       ' keeps its previous name. Trim lets a place with surrounding spaces still match.
       If Trim(TextBox80.Text) = "3" Then TextBox45.Text = TextBox2.Text
       If Trim(TextBox81.Text) = "3" Then TextBox45.Text = TextBox3.Text

       If Trim(TextBox179.Text) = "3" Then TextBox46.Text = TextBox100.Text
       If Trim(TextBox180.Text) = "3" Then TextBox46.Text = TextBox102.Text
       If Trim(TextBox181.Text) = "3" Then TextBox46.Text = TextBox103.Text
   End Sub

   ''' <summary>
   ''' Copies the name of the fighter placed "2" in the normal pool into box 41 and in the team pool
   ''' into box 44. It reads only the place boxes, so it uses the places from the last ranking run;
   ''' with no match a box keeps its old name.
   ''' </summary>
   Private Sub PlaceLes2eDesPoulesEn3eDansPodium()
       '-----------------------------------------------------
       '------- Code Commun entre BarrageNorm et BarrageEquipe
       '------- Au cas où les 2 Poules ont même nb de VICT, on remonte le 2e en 3e 
       If Trim(TextBox79.Text) = "2" Then TextBox41.Text = TextBox1.Text
       If Trim(TextBox80.Text) = "2" Then TextBox41.Text = TextBox2.Text
       If Trim(TextBox81.Text) = "2" Then TextBox41.Text = TextBox3.Text

       If Trim(TextBox179.Text) = "2" Then TextBox44.Text = TextBox100.Text
       If Trim(TextBox180.Text) = "2" Then TextBox44.Text = TextBox102.Text
       If Trim(TextBox181.Text) = "2" Then TextBox44.Text = TextBox103.Text
   End Sub

   ''' <summary>
   ''' Score button of the pool. In team mode it totals victories and points from each fighter's two
   ''' match boxes and ranks them directly; otherwise it runs CalcSP twice, so the gTab-based normal
   ''' table sees the values saved by the first pass.
   ''' </summary>
   Private Sub Label134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label134.Click
       '-----------------------------------------------------------------------------------------------------
       If b_Equipe Then '------------------------------- Bouton SCORE Poule3
           ' Val reads the leading number of each box, so an empty box counts as 0; the sums are
           ' written back as text.
           TextBox67.Text = Val(TextBox7.Text) + Val(TextBox8.Text)
           TextBox73.Text = Val(TextBox37.Text) + Val(TextBox38.Text)

           TextBox68.Text = Val(TextBox12.Text) + Val(TextBox13.Text)
           TextBox74.Text = Val(TextBox42.Text) + Val(TextBox43.Text)

           TextBox69.Text = Val(TextBox17.Text) + Val(TextBox18.Text)
           TextBox75.Text = Val(TextBox47.Text) + Val(TextBox48.Text)

           Dim gr(2) As Integer
           ' The key is (victories × 1000000 + points) × 10 + fighter index, so one Integer sort
           ' orders by victories, then points, then index. E.g. the second fighter with 2
           ' victories and 35 points gets (2000000 + 35) × 10 + 1 = 20000351. Integer overflows
           ' from about 215 victories.
           gr(0) = (Val(TextBox67.Text) * 1000000 + Val(TextBox73.Text)) * 10
           gr(1) = (Val(TextBox68.Text) * 1000000 + Val(TextBox74.Text)) * 10 + 1
           gr(2) = (Val(TextBox69.Text) * 1000000 + Val(TextBox75.Text)) * 10 + 2

           ' Sorting ascending and then reversing puts the best key first; on equal victories and
           ' points the higher index comes first.
           Array.Sort(gr)
           Array.Reverse(gr)

           Dim grstr(2) As String, NoJ1 As Integer, NoJ2 As Integer, NoJ3 As Integer
           Dim TabText(2) As Control, TabNos(2) As Control
           grstr(0) = Complète_à_8_ou_6_cars_avec_des_0_devant(gr(0)) : grstr(1) = Complète_à_8_ou_6_cars_avec_des_0_devant(gr(1)) : grstr(2) = Complète_à_8_ou_6_cars_avec_des_0_devant(gr(2))

           ' The last digit of each padded key is the fighter index 0 to 2, converted to Integer
           ' on assignment.
           NoJ1 = Mid$(grstr(0), Len(grstr(0)))
           NoJ2 = Mid$(grstr(1), Len(grstr(1)))
           NoJ3 = Mid$(grstr(2), Len(grstr(2)))

           TabText(0) = TextBox1 : TabText(1) = TextBox2 : TabText(2) = TextBox3
           TabNos(0) = TextBox79 : TabNos(1) = TextBox80 : TabNos(2) = TextBox81

           ' NoJ1 comes from the highest key, so that fighter's place box gets "1", the next "2"
           ' and the last "3".
           TabNos(NoJ1).Text = "1" : TabNos(NoJ2).Text = "2" : TabNos(NoJ3).Text = "3"
       Else
           CalcSP()
           CalcSP()
       End If
   End Sub


End Class
