' Loads a results sheet. It lays out and hides both itself and frmRep, indexes TextBox1 to
' TextBox198 in TabCtrls, sets captions from TabLangCur and empties boxes 1 to 196, then runs
' ChargegTabresults and AffichePanelEnregistré on both forms. The first 64 boxes are filled from
' gTab(74) to gTab(137). Each box that is still blank gets a dash placeholder and a call to the
' click handler of its pair's label, and all 64 are then written back into rows 0 to 31 of
' Tab64RIresults. Rows 123 and 124 of that table, when their column 0 is not blank, decide what
' boxes 193 to 196 and the labels Labelc3d and Labelc5d show. The form stays hidden throughout: a
' first load leaves showing it to the caller, while a reload, recognised by Tag holding "loaded",
' shows and maximizes itself at the end.
Option Strict Off
Option Explicit On
Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form
#Region "Déclarations Feuille 64RI"
    '=========================================================
    ' FORM 64RI
    '=========================================================
    ' Menu Affichage/vérif des résultats
    '=========================================================

#End Region
#Region "Form_Load FeuilleModèle"


    '=========================================================
    ' à la fin de Form_Load:
    ' on remplit la fenêtre mère avec le contenu de la feuille modèle (règles, instructions)
    ' puis on vide la fenêtre Fil (c'est le même formulaire qui sert de modèle et de modèle rempli)
    '=========================================================
    Private Sub Form64RI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Holds the entrant from column 0 or 1 that column 2 of the row does not name; both result
        ' blocks near the end share it, and row 124's Select assigns it in every case through Case
        ' Else.
        Dim TextGagnant As String
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        ' The form is hidden before AjusteAffichageTabs runs, so the helper resizes it while it is
        ' off screen.
        Me.Hide()
        Call AjusteAffichageTabs(Me)

        frmRep.Hide()
        ' frmRep is hidden and laid out by the same helper before its Show further down, so it
        ' never appears at an intermediate size either.
        Call AjusteAffichageTabs(frmRep)

        ' Single is used so that the halving below keeps its fraction; only the final assignment
        ' to Left makes it a whole pixel.
        Dim PosLeft As Single : Dim PosLeft2 As Single
        ' Cache d'abord tout ce qui ne doit pas apparaître, de façon à ne pas être choqué par les mouvements des boutons
        PosLeft = (Label123m.Width - PictPrintIcon.Width) / 2
        ' With Label123m 100 wide at Left 200 and an icon 40 wide, PosLeft is 30 and the icon is
        ' placed at Left 230. Single arithmetic keeps a half pixel until the value is assigned to
        ' Left.
        PosLeft2 = Label123m.Left + PosLeft
        ' Under Option Strict Off the Single is rounded to the nearest whole number, with ties
        ' going to even, so 230.5 gives 230 and 231.5 gives 232.
        PictPrintIcon.Left = PosLeft2

        ' The button is only switched on here; when OuvertEnRéseau is False its visibility stays
        ' as the designer or an earlier load left it.
        If OuvertEnRéseau Then ButRéseau.Visible = True

        ' The shared TabMAINbisAvanceText takes this sheet's Tab64RIAvanceText at every load,
        ' first or reload.
        TabMAINbisAvanceText = Tab64RIAvanceText
        ' Initialisation de la comm avec la fenêtre Mère
        ' Initialisation du tableau de contrôles qui reçoivent les résultats
        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
        ' Slot n holds TextBoxn, so loops over TabCtrls use the same number as the control name;
        ' slot 0 and slots 199 to 300 stay Nothing.
        TabCtrls(1) = TextBox1 : TabCtrls(2) = TextBox2 : TabCtrls(3) = TextBox3 : TabCtrls(4) = TextBox4 : TabCtrls(5) = TextBox5
        TabCtrls(6) = TextBox6 : TabCtrls(7) = TextBox7 : TabCtrls(8) = TextBox8 : TabCtrls(9) = TextBox9 : TabCtrls(10) = TextBox10
        TabCtrls(11) = TextBox11 : TabCtrls(12) = TextBox12 : TabCtrls(13) = TextBox13 : TabCtrls(14) = TextBox14 : TabCtrls(15) = TextBox15
        TabCtrls(16) = TextBox16 : TabCtrls(17) = TextBox17 : TabCtrls(18) = TextBox18 : TabCtrls(19) = TextBox19 : TabCtrls(20) = TextBox20
        TabCtrls(21) = TextBox21 : TabCtrls(22) = TextBox22 : TabCtrls(23) = TextBox23 : TabCtrls(24) = TextBox24 : TabCtrls(25) = TextBox25
        TabCtrls(26) = TextBox26 : TabCtrls(27) = TextBox27 : TabCtrls(28) = TextBox28 : TabCtrls(29) = TextBox29 : TabCtrls(30) = TextBox30
        TabCtrls(31) = TextBox31 : TabCtrls(32) = TextBox32 : TabCtrls(33) = TextBox33 : TabCtrls(34) = TextBox34 : TabCtrls(35) = TextBox35
        TabCtrls(36) = TextBox36 : TabCtrls(37) = TextBox37 : TabCtrls(38) = TextBox38 : TabCtrls(39) = TextBox39 : TabCtrls(40) = TextBox40
        TabCtrls(41) = TextBox41 : TabCtrls(42) = TextBox42 : TabCtrls(43) = TextBox43 : TabCtrls(44) = TextBox44 : TabCtrls(45) = TextBox45
        TabCtrls(46) = TextBox46 : TabCtrls(47) = TextBox47 : TabCtrls(48) = TextBox48 : TabCtrls(49) = TextBox49 : TabCtrls(50) = TextBox50
        TabCtrls(51) = TextBox51 : TabCtrls(52) = TextBox52 : TabCtrls(53) = TextBox53 : TabCtrls(54) = TextBox54 : TabCtrls(55) = TextBox55
        TabCtrls(56) = TextBox56 : TabCtrls(57) = TextBox57 : TabCtrls(58) = TextBox58 : TabCtrls(59) = TextBox59 : TabCtrls(60) = TextBox60
        TabCtrls(61) = TextBox61 : TabCtrls(62) = TextBox62 : TabCtrls(63) = TextBox63 : TabCtrls(64) = TextBox64 : TabCtrls(65) = TextBox65
        TabCtrls(66) = TextBox66 : TabCtrls(67) = TextBox67 : TabCtrls(68) = TextBox68 : TabCtrls(69) = TextBox69 : TabCtrls(70) = TextBox70
        TabCtrls(71) = TextBox71 : TabCtrls(72) = TextBox72 : TabCtrls(73) = TextBox73 : TabCtrls(74) = TextBox74 : TabCtrls(75) = TextBox75
        TabCtrls(76) = TextBox76 : TabCtrls(77) = TextBox77 : TabCtrls(78) = TextBox78 : TabCtrls(79) = TextBox79 : TabCtrls(80) = TextBox80
        TabCtrls(81) = TextBox81 : TabCtrls(82) = TextBox82 : TabCtrls(83) = TextBox83 : TabCtrls(84) = TextBox84 : TabCtrls(85) = TextBox85
        TabCtrls(86) = TextBox86 : TabCtrls(87) = TextBox87 : TabCtrls(88) = TextBox88 : TabCtrls(89) = TextBox89 : TabCtrls(90) = TextBox90
        TabCtrls(91) = TextBox91 : TabCtrls(92) = TextBox92 : TabCtrls(93) = TextBox93 : TabCtrls(94) = TextBox94 : TabCtrls(95) = TextBox95
        TabCtrls(96) = TextBox96 : TabCtrls(97) = TextBox97 : TabCtrls(98) = TextBox98 : TabCtrls(99) = TextBox99 : TabCtrls(100) = TextBox100
        TabCtrls(101) = TextBox101 : TabCtrls(102) = TextBox102 : TabCtrls(103) = TextBox103 : TabCtrls(104) = TextBox104 : TabCtrls(105) = TextBox105
        TabCtrls(106) = TextBox106 : TabCtrls(107) = TextBox107 : TabCtrls(108) = TextBox108 : TabCtrls(109) = TextBox109 : TabCtrls(110) = TextBox110
        TabCtrls(111) = TextBox111 : TabCtrls(112) = TextBox112 : TabCtrls(113) = TextBox113 : TabCtrls(114) = TextBox114 : TabCtrls(115) = TextBox115
        TabCtrls(116) = TextBox116 : TabCtrls(117) = TextBox117 : TabCtrls(118) = TextBox118 : TabCtrls(119) = TextBox119 : TabCtrls(120) = TextBox120
        TabCtrls(121) = TextBox121 : TabCtrls(122) = TextBox122 : TabCtrls(123) = TextBox123 : TabCtrls(124) = TextBox124 : TabCtrls(125) = TextBox125
        TabCtrls(126) = TextBox126 : TabCtrls(127) = TextBox127 : TabCtrls(128) = TextBox128 : TabCtrls(129) = TextBox129 : TabCtrls(130) = TextBox130
        TabCtrls(131) = TextBox131 : TabCtrls(132) = TextBox132 : TabCtrls(133) = TextBox133 : TabCtrls(134) = TextBox134 : TabCtrls(135) = TextBox135
        TabCtrls(136) = TextBox136 : TabCtrls(137) = TextBox137 : TabCtrls(138) = TextBox138 : TabCtrls(139) = TextBox139 : TabCtrls(140) = TextBox140
        TabCtrls(141) = TextBox141 : TabCtrls(142) = TextBox142 : TabCtrls(143) = TextBox143 : TabCtrls(144) = TextBox144 : TabCtrls(145) = TextBox145
        TabCtrls(146) = TextBox146 : TabCtrls(147) = TextBox147 : TabCtrls(148) = TextBox148 : TabCtrls(149) = TextBox149 : TabCtrls(150) = TextBox150
        TabCtrls(151) = TextBox151 : TabCtrls(152) = TextBox152 : TabCtrls(153) = TextBox153 : TabCtrls(154) = TextBox154 : TabCtrls(155) = TextBox155
        TabCtrls(156) = TextBox156 : TabCtrls(157) = TextBox157 : TabCtrls(158) = TextBox158 : TabCtrls(159) = TextBox159 : TabCtrls(160) = TextBox160
        TabCtrls(161) = TextBox161 : TabCtrls(162) = TextBox162 : TabCtrls(163) = TextBox163 : TabCtrls(164) = TextBox164 : TabCtrls(165) = TextBox165
        TabCtrls(166) = TextBox166 : TabCtrls(167) = TextBox167 : TabCtrls(168) = TextBox168 : TabCtrls(169) = TextBox169 : TabCtrls(170) = TextBox170
        TabCtrls(171) = TextBox171 : TabCtrls(172) = TextBox172 : TabCtrls(173) = TextBox173 : TabCtrls(174) = TextBox174 : TabCtrls(175) = TextBox175
        TabCtrls(176) = TextBox176 : TabCtrls(177) = TextBox177 : TabCtrls(178) = TextBox178 : TabCtrls(179) = TextBox179 : TabCtrls(180) = TextBox180
        TabCtrls(181) = TextBox181 : TabCtrls(182) = TextBox182 : TabCtrls(183) = TextBox183 : TabCtrls(184) = TextBox184 : TabCtrls(185) = TextBox185
        TabCtrls(186) = TextBox186 : TabCtrls(187) = TextBox187 : TabCtrls(188) = TextBox188 : TabCtrls(189) = TextBox189 : TabCtrls(190) = TextBox190
        TabCtrls(191) = TextBox191 : TabCtrls(192) = TextBox192 : TabCtrls(193) = TextBox193 : TabCtrls(194) = TextBox194 : TabCtrls(195) = TextBox195
        TabCtrls(196) = TextBox196 : TabCtrls(197) = TextBox197 : TabCtrls(198) = TextBox198

        ' AfficheFinale is emptied on every load, including a reload.
        AfficheFinale = ""
        ' Show followed by Visible = False makes frmRep run its Load handler without being seen.
        ' frmRep.AffichePanelEnregistré is called on it further down.
        ' Only the first load shows it: a reload (Alt+F, ButRéseau) left it on screen under Mono,
        ' whose Visible = False came before the window manager had mapped it.
        If Not Recharge Then frmRep.Show()
        frmRep.Visible = False
        ' Setting Visible to False again after the earlier Hide keeps this form hidden through all
        ' the fills below; only the reload branch at the end shows it.
        Me.Visible = False

        ' The title bar joins category, title and the localized string at index 38 with " - ";
        ' LabelTableau shows that same string 38.
        Me.Text = NomCat & " - " & Title & " - " & TabLangCur(38)
        LabClassement.Text = TabLangCur(52)
        LabelTableau.Text = TabLangCur(38)
        LabVainqueur.Text = TabLangCur(56)
        ButtonRepêchage.Text = TabLangCur(136)
        ' A new 8-point bold font is built on each load; the final argument passes character set
        ' 0.
        LabRepechage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Str puts a leading space before a non-negative number, so 16 entrants give " 16",
        ' followed directly by TabLangCur(25).
        LabRepechage.Text = Str(nConcurrents) & TabLangCur(25) & " - " & TabLangCur(34)

        ' Vide tous les Textbox des tirages successifs, sauf Tab64AvanceText (Texte Avance) et Labels (hors Tab/And)
        For Efx = 1 To 196
            ' The TypeOf test is False for Nothing as well as for any other control type; because
            ' the loop stops at 196, slots 197 and 198 keep their text.
            If TypeOf (TabCtrls(Efx)) Is System.Windows.Forms.TextBox Then
                TabCtrls(Efx).Text = ""
            End If
        Next
        ' Déclare le PANEL "ENREGISTRE" INVISIBLE
        Call AffichePanelEnregistré()

        ' Charge les derniers résultats
        ChargegTabresults(Tab64RIresults)

        ' La feuille (hidden) frmRep est donc déjà chargée par Show() de la feuille Mère
        ' on la charge donc avec le Tableau Tab que la feuille mère vient de remplir:
        frmRep.AffichePanelEnregistré()
        ' Astuce : on redéfinit le Tab d'initialisation comme Tab des résultats, et on ne crée plus Tab27RIresults
        TextBox1.Text = gTab(74) : TextBox2.Text = gTab(75) : TextBox3.Text = gTab(76) : TextBox4.Text = gTab(77) : TextBox5.Text = gTab(78)
        ' Box n takes gTab(n + 73), so TextBox1 reads gTab(74) and TextBox64 reads gTab(137); gTab
        ' is read only after ChargegTabresults and frmRep.AffichePanelEnregistré have run, so
        ' whatever those calls leave there is what appears.
        TextBox6.Text = gTab(79) : TextBox7.Text = gTab(80) : TextBox8.Text = gTab(81) : TextBox9.Text = gTab(82) : TextBox10.Text = gTab(83)
        TextBox11.Text = gTab(84) : TextBox12.Text = gTab(85) : TextBox13.Text = gTab(86) : TextBox14.Text = gTab(87) : TextBox15.Text = gTab(88)
        TextBox16.Text = gTab(89) : TextBox17.Text = gTab(90) : TextBox18.Text = gTab(91) : TextBox19.Text = gTab(92) : TextBox20.Text = gTab(93)
        TextBox21.Text = gTab(94) : TextBox22.Text = gTab(95) : TextBox23.Text = gTab(96) : TextBox24.Text = gTab(97) : TextBox25.Text = gTab(98)
        TextBox26.Text = gTab(99) : TextBox27.Text = gTab(100) : TextBox28.Text = gTab(101) : TextBox29.Text = gTab(102) : TextBox30.Text = gTab(103)
        TextBox31.Text = gTab(104) : TextBox32.Text = gTab(105) : TextBox33.Text = gTab(106) : TextBox34.Text = gTab(107) : TextBox35.Text = gTab(108)
        TextBox36.Text = gTab(109) : TextBox37.Text = gTab(110) : TextBox38.Text = gTab(111) : TextBox39.Text = gTab(112) : TextBox40.Text = gTab(113)
        TextBox41.Text = gTab(114) : TextBox42.Text = gTab(115) : TextBox43.Text = gTab(116) : TextBox44.Text = gTab(117) : TextBox45.Text = gTab(118)
        TextBox46.Text = gTab(119) : TextBox47.Text = gTab(120) : TextBox48.Text = gTab(121) : TextBox49.Text = gTab(122) : TextBox50.Text = gTab(123)
        TextBox51.Text = gTab(124) : TextBox52.Text = gTab(125) : TextBox53.Text = gTab(126) : TextBox54.Text = gTab(127) : TextBox55.Text = gTab(128)
        TextBox56.Text = gTab(129) : TextBox57.Text = gTab(130) : TextBox58.Text = gTab(131) : TextBox59.Text = gTab(132) : TextBox60.Text = gTab(133)
        ' The copy stops at TextBox64; at this point boxes 65 to 196 still hold the empty text
        ' from the clearing loop.
        TextBox61.Text = gTab(134) : TextBox62.Text = gTab(135) : TextBox63.Text = gTab(136) : TextBox64.Text = gTab(137)

        ' Remplit les vides successifs dans l'affichage (l'utilisateur ne voit rien),de gauche à droite et de haut en bas
        If Trim(TextBox1.Text) = "" Then
            ' Boxes are tested in pairs, 2k-1 and 2k, in order from 1 up to 64. Each empty one
            ' gets the dash placeholder and then a call to Labelkm_Click, so TextBox1 and TextBox2
            ' both go to Label1m_Click. The text is written before the call, so the handler
            ' already sees the placeholder rather than an empty box, and a box holding only spaces
            ' counts as empty.
            TextBox1.Text = "- - - - - - - - - - - - - - - - -" : Call Label1m_Click(sender, e)
        End If
        If Trim(TextBox2.Text) = "" Then
            ' When both boxes of a pair are empty, the same handler runs twice, once after each
            ' placeholder is written; when neither box is empty, it does not run at all.
            TextBox2.Text = "- - - - - - - - - - - - - - - - -" : Call Label1m_Click(sender, e)
        End If
        If Trim(TextBox3.Text) = "" Then
            TextBox3.Text = "- - - - - - - - - - - - - - - - -" : Call Label2m_Click(sender, e)
        End If
        If Trim(TextBox4.Text) = "" Then
            TextBox4.Text = "- - - - - - - - - - - - - - - - -" : Call Label2m_Click(sender, e)
        End If

        If Trim(TextBox5.Text) = "" Then
            TextBox5.Text = "- - - - - - - - - - - - - - - - -" : Call Label3m_Click(sender, e)
        End If
        If Trim(TextBox6.Text) = "" Then
            TextBox6.Text = "- - - - - - - - - - - - - - - - -" : Call Label3m_Click(sender, e)
        End If

        If Trim(TextBox7.Text) = "" Then
            TextBox7.Text = "- - - - - - - - - - - - - - - - -" : Call Label4m_Click(sender, e)
        End If
        If Trim(TextBox8.Text) = "" Then
            TextBox8.Text = "- - - - - - - - - - - - - - - - -" : Call Label4m_Click(sender, e)
        End If

        If Trim(TextBox9.Text) = "" Then
            TextBox9.Text = "- - - - - - - - - - - - - - - - -" : Call Label5m_Click(sender, e)
        End If
        If Trim(TextBox10.Text) = "" Then
            TextBox10.Text = "- - - - - - - - - - - - - - - - -" : Call Label5m_Click(sender, e)
        End If

        If Trim(TextBox11.Text) = "" Then
            TextBox11.Text = "- - - - - - - - - - - - - - - - -" : Call Label6m_Click(sender, e)
        End If
        If Trim(TextBox12.Text) = "" Then
            TextBox12.Text = "- - - - - - - - - - - - - - - - -" : Call Label6m_Click(sender, e)
        End If

        If Trim(TextBox13.Text) = "" Then
            TextBox13.Text = "- - - - - - - - - - - - - - - - -" : Call Label7m_Click(sender, e)
        End If
        If Trim(TextBox14.Text) = "" Then
            TextBox14.Text = "- - - - - - - - - - - - - - - - -" : Call Label7m_Click(sender, e)
        End If

        If Trim(TextBox15.Text) = "" Then
            TextBox15.Text = "- - - - - - - - - - - - - - - - -" : Call Label8m_Click(sender, e)
        End If
        If Trim(TextBox16.Text) = "" Then
            TextBox16.Text = "- - - - - - - - - - - - - - - - -" : Call Label8m_Click(sender, e)
        End If


        ' The same mapping holds throughout: box n calls the handler numbered (n + 1) \ 2, so
        ' TextBox17 and TextBox18 go to Label9m_Click, and TextBox35 gives 36 \ 2 = 18, which is
        ' Label18m_Click.
        If Trim(TextBox17.Text) = "" Then
            TextBox17.Text = "- - - - - - - - - - - - - - - - -" : Call Label9m_Click(sender, e)
        End If
        If Trim(TextBox18.Text) = "" Then
            TextBox18.Text = "- - - - - - - - - - - - - - - - -" : Call Label9m_Click(sender, e)
        End If

        If Trim(TextBox19.Text) = "" Then
            TextBox19.Text = "- - - - - - - - - - - - - - - - -" : Call Label10m_Click(sender, e)
        End If
        If Trim(TextBox20.Text) = "" Then
            TextBox20.Text = "- - - - - - - - - - - - - - - - -" : Call Label10m_Click(sender, e)
        End If

        If Trim(TextBox21.Text) = "" Then
            TextBox21.Text = "- - - - - - - - - - - - - - - - -" : Call Label11m_Click(sender, e)
        End If
        If Trim(TextBox22.Text) = "" Then
            TextBox22.Text = "- - - - - - - - - - - - - - - - -" : Call Label11m_Click(sender, e)
        End If

        If Trim(TextBox23.Text) = "" Then
            TextBox23.Text = "- - - - - - - - - - - - - - - - -" : Call Label12m_Click(sender, e)
        End If
        If Trim(TextBox24.Text) = "" Then
            TextBox24.Text = "- - - - - - - - - - - - - - - - -" : Call Label12m_Click(sender, e)
        End If

        If Trim(TextBox25.Text) = "" Then
            TextBox25.Text = "- - - - - - - - - - - - - - - - -" : Call Label13m_Click(sender, e)
        End If
        If Trim(TextBox26.Text) = "" Then
            TextBox26.Text = "- - - - - - - - - - - - - - - - -" : Call Label13m_Click(sender, e)
        End If

        If Trim(TextBox27.Text) = "" Then
            TextBox27.Text = "- - - - - - - - - - - - - - - - -" : Call Label14m_Click(sender, e)
        End If
        If Trim(TextBox28.Text) = "" Then
            TextBox28.Text = "- - - - - - - - - - - - - - - - -" : Call Label14m_Click(sender, e)
        End If

        If Trim(TextBox29.Text) = "" Then
            TextBox29.Text = "- - - - - - - - - - - - - - - - -" : Call Label15m_Click(sender, e)
        End If
        If Trim(TextBox30.Text) = "" Then
            TextBox30.Text = "- - - - - - - - - - - - - - - - -" : Call Label15m_Click(sender, e)
        End If

        If Trim(TextBox31.Text) = "" Then
            TextBox31.Text = "- - - - - - - - - - - - - - - - -" : Call Label16m_Click(sender, e)
        End If
        If Trim(TextBox32.Text) = "" Then
            TextBox32.Text = "- - - - - - - - - - - - - - - - -" : Call Label16m_Click(sender, e)
        End If

        If Trim(TextBox33.Text) = "" Then
            TextBox33.Text = "- - - - - - - - - - - - - - - - -" : Call Label17m_Click(sender, e)
        End If
        If Trim(TextBox34.Text) = "" Then
            TextBox34.Text = "- - - - - - - - - - - - - - - - -" : Call Label17m_Click(sender, e)
        End If

        If Trim(TextBox35.Text) = "" Then
            TextBox35.Text = "- - - - - - - - - - - - - - - - -" : Call Label18m_Click(sender, e)
        End If
        If Trim(TextBox36.Text) = "" Then
            TextBox36.Text = "- - - - - - - - - - - - - - - - -" : Call Label18m_Click(sender, e)
        End If

        If Trim(TextBox37.Text) = "" Then
            TextBox37.Text = "- - - - - - - - - - - - - - - - -" : Call Label19m_Click(sender, e)
        End If
        If Trim(TextBox38.Text) = "" Then
            TextBox38.Text = "- - - - - - - - - - - - - - - - -" : Call Label19m_Click(sender, e)
        End If

        If Trim(TextBox39.Text) = "" Then
            TextBox39.Text = "- - - - - - - - - - - - - - - - -" : Call Label20m_Click(sender, e)
        End If
        If Trim(TextBox40.Text) = "" Then
            TextBox40.Text = "- - - - - - - - - - - - - - - - -" : Call Label20m_Click(sender, e)
        End If

        If Trim(TextBox41.Text) = "" Then
            TextBox41.Text = "- - - - - - - - - - - - - - - - -" : Call Label21m_Click(sender, e)
        End If
        If Trim(TextBox42.Text) = "" Then
            TextBox42.Text = "- - - - - - - - - - - - - - - - -" : Call Label21m_Click(sender, e)
        End If

        If Trim(TextBox43.Text) = "" Then
            TextBox43.Text = "- - - - - - - - - - - - - - - - -" : Call Label22m_Click(sender, e)
        End If
        If Trim(TextBox44.Text) = "" Then
            TextBox44.Text = "- - - - - - - - - - - - - - - - -" : Call Label22m_Click(sender, e)
        End If

        If Trim(TextBox45.Text) = "" Then
            TextBox45.Text = "- - - - - - - - - - - - - - - - -" : Call Label23m_Click(sender, e)
        End If
        If Trim(TextBox46.Text) = "" Then
            TextBox46.Text = "- - - - - - - - - - - - - - - - -" : Call Label23m_Click(sender, e)
        End If

        If Trim(TextBox47.Text) = "" Then
            TextBox47.Text = "- - - - - - - - - - - - - - - - -" : Call Label24m_Click(sender, e)
        End If
        If Trim(TextBox48.Text) = "" Then
            TextBox48.Text = "- - - - - - - - - - - - - - - - -" : Call Label24m_Click(sender, e)
        End If

        If Trim(TextBox49.Text) = "" Then
            TextBox49.Text = "- - - - - - - - - - - - - - - - -" : Call Label25m_Click(sender, e)
        End If
        If Trim(TextBox50.Text) = "" Then
            TextBox50.Text = "- - - - - - - - - - - - - - - - -" : Call Label25m_Click(sender, e)
        End If

        If Trim(TextBox51.Text) = "" Then
            TextBox51.Text = "- - - - - - - - - - - - - - - - -" : Call Label26m_Click(sender, e)
        End If
        If Trim(TextBox52.Text) = "" Then
            TextBox52.Text = "- - - - - - - - - - - - - - - - -" : Call Label26m_Click(sender, e)
        End If

        If Trim(TextBox53.Text) = "" Then
            TextBox53.Text = "- - - - - - - - - - - - - - - - -" : Call Label27m_Click(sender, e)
        End If
        If Trim(TextBox54.Text) = "" Then
            TextBox54.Text = "- - - - - - - - - - - - - - - - -" : Call Label27m_Click(sender, e)
        End If

        If Trim(TextBox55.Text) = "" Then
            TextBox55.Text = "- - - - - - - - - - - - - - - - -" : Call Label28m_Click(sender, e)
        End If
        If Trim(TextBox56.Text) = "" Then
            TextBox56.Text = "- - - - - - - - - - - - - - - - -" : Call Label28m_Click(sender, e)
        End If

        If Trim(TextBox57.Text) = "" Then
            TextBox57.Text = "- - - - - - - - - - - - - - - - -" : Call Label29m_Click(sender, e)
        End If
        If Trim(TextBox58.Text) = "" Then
            TextBox58.Text = "- - - - - - - - - - - - - - - - -" : Call Label29m_Click(sender, e)
        End If

        If Trim(TextBox59.Text) = "" Then
            TextBox59.Text = "- - - - - - - - - - - - - - - - -" : Call Label30m_Click(sender, e)
        End If
        If Trim(TextBox60.Text) = "" Then
            TextBox60.Text = "- - - - - - - - - - - - - - - - -" : Call Label30m_Click(sender, e)
        End If

        If Trim(TextBox61.Text) = "" Then
            TextBox61.Text = "- - - - - - - - - - - - - - - - -" : Call Label31m_Click(sender, e)
        End If
        If Trim(TextBox62.Text) = "" Then
            TextBox62.Text = "- - - - - - - - - - - - - - - - -" : Call Label31m_Click(sender, e)
        End If

        If Trim(TextBox63.Text) = "" Then
            TextBox63.Text = "- - - - - - - - - - - - - - - - -" : Call Label32m_Click(sender, e)
        End If
        ' TextBox64 is the last box tested and pairs with TextBox63 on Label32m_Click; boxes past
        ' 64 are never checked here.
        If Trim(TextBox64.Text) = "" Then
            TextBox64.Text = "- - - - - - - - - - - - - - - - -" : Call Label32m_Click(sender, e)
        End If

        ' Update du Tableau des résultats à partir des Textbox (l'utilisateur a tout vu, sauf la date) 
        Tab64RIresults(0, 0) = TextBox1.Text : Tab64RIresults(0, 1) = TextBox2.Text
        ' Row r takes boxes 2r + 1 and 2r + 2 into columns 0 and 1, so row 1 gets TextBox3 and
        ' TextBox4, and row 31 gets TextBox63 and TextBox64; dash placeholders are stored like any
        ' other entry.
        Tab64RIresults(1, 0) = TextBox3.Text : Tab64RIresults(1, 1) = TextBox4.Text
        Tab64RIresults(2, 0) = TextBox5.Text : Tab64RIresults(2, 1) = TextBox6.Text
        Tab64RIresults(3, 0) = TextBox7.Text : Tab64RIresults(3, 1) = TextBox8.Text
        Tab64RIresults(4, 0) = TextBox9.Text : Tab64RIresults(4, 1) = TextBox10.Text
        Tab64RIresults(5, 0) = TextBox11.Text : Tab64RIresults(5, 1) = TextBox12.Text
        Tab64RIresults(6, 0) = TextBox13.Text : Tab64RIresults(6, 1) = TextBox14.Text
        Tab64RIresults(7, 0) = TextBox15.Text : Tab64RIresults(7, 1) = TextBox16.Text

        Tab64RIresults(8, 0) = TextBox17.Text : Tab64RIresults(8, 1) = TextBox18.Text
        Tab64RIresults(9, 0) = TextBox19.Text : Tab64RIresults(9, 1) = TextBox20.Text
        Tab64RIresults(10, 0) = TextBox21.Text : Tab64RIresults(10, 1) = TextBox22.Text
        Tab64RIresults(11, 0) = TextBox23.Text : Tab64RIresults(11, 1) = TextBox24.Text
        Tab64RIresults(12, 0) = TextBox25.Text : Tab64RIresults(12, 1) = TextBox26.Text
        Tab64RIresults(13, 0) = TextBox27.Text : Tab64RIresults(13, 1) = TextBox28.Text
        Tab64RIresults(14, 0) = TextBox29.Text : Tab64RIresults(14, 1) = TextBox30.Text
        Tab64RIresults(15, 0) = TextBox31.Text : Tab64RIresults(15, 1) = TextBox32.Text

        ' Rows 16 to 31 follow the same rule; only columns 0 and 1 of rows 0 to 31 are written
        ' here, and rows 123 and 124, read below, stay as loaded.
        Tab64RIresults(16, 0) = TextBox33.Text : Tab64RIresults(16, 1) = TextBox34.Text
        Tab64RIresults(17, 0) = TextBox35.Text : Tab64RIresults(17, 1) = TextBox36.Text
        Tab64RIresults(18, 0) = TextBox37.Text : Tab64RIresults(18, 1) = TextBox38.Text
        Tab64RIresults(19, 0) = TextBox39.Text : Tab64RIresults(19, 1) = TextBox40.Text
        Tab64RIresults(20, 0) = TextBox41.Text : Tab64RIresults(20, 1) = TextBox42.Text
        Tab64RIresults(21, 0) = TextBox43.Text : Tab64RIresults(21, 1) = TextBox44.Text
        Tab64RIresults(22, 0) = TextBox45.Text : Tab64RIresults(22, 1) = TextBox46.Text
        Tab64RIresults(23, 0) = TextBox47.Text : Tab64RIresults(23, 1) = TextBox48.Text

        Tab64RIresults(24, 0) = TextBox49.Text : Tab64RIresults(24, 1) = TextBox50.Text
        Tab64RIresults(25, 0) = TextBox51.Text : Tab64RIresults(25, 1) = TextBox52.Text
        Tab64RIresults(26, 0) = TextBox53.Text : Tab64RIresults(26, 1) = TextBox54.Text
        Tab64RIresults(27, 0) = TextBox55.Text : Tab64RIresults(27, 1) = TextBox56.Text
        Tab64RIresults(28, 0) = TextBox57.Text : Tab64RIresults(28, 1) = TextBox58.Text
        Tab64RIresults(29, 0) = TextBox59.Text : Tab64RIresults(29, 1) = TextBox60.Text
        Tab64RIresults(30, 0) = TextBox61.Text : Tab64RIresults(30, 1) = TextBox62.Text
        Tab64RIresults(31, 0) = TextBox63.Text : Tab64RIresults(31, 1) = TextBox64.Text

        ' Annonce le vainqueur
        Dim Ri1 As String : Dim Ri2 As String : Dim Ri3 As String
        ' Communes 1/2 sans ou avec repêchage
        If Trim(Tab64RIresults(123, 0)) <> "" Then
            ' Only column 0 is tested for blankness. Column 2 is expected to name one of the two
            ' entrants in columns 0 and 1, and TextGagnant receives the other one.
            Ri1 = Tab64RIresults(123, 0) : Ri2 = Tab64RIresults(123, 1) : Ri3 = Tab64RIresults(123, 2)
            ' Select Case takes the first match, so when columns 0 and 1 hold the same text,
            ' TextGagnant gets Ri2.
            Select Case Ri3
                Case Ri1 : TextGagnant = Ri2
                Case Ri2 : TextGagnant = Ri1
            End Select
            ' A draw keeps both boxes as they are and the mark "3-", as the bout itself does.
            If Ri3 = "Hikiwake" Then
                Labelc3d.Text = "3-"
            Else
                ' With Ri1 "A", Ri2 "B" and Ri3 "A", TextGagnant is "B", so TextBox193 shows "A",
                ' TextBox194 shows "B" and Labelc3d becomes "4-".
                TextBox193.Text = Ri3 : TextBox194.Text = TextGagnant : Labelc3d.Text = "4-"
            End If
        End If
        ' Communes 1/3 sans ou avec repêchage
        If Trim(Tab64RIresults(124, 0)) <> "" Then
            ' This applies the same rule as row 123, for row 124, and fills TextBox195 and
            ' TextBox196. TextGagnant is emptied when column 2 matches neither entrant.
            Ri1 = Tab64RIresults(124, 0) : Ri2 = Tab64RIresults(124, 1) : Ri3 = Tab64RIresults(124, 2)
            Select Case Ri3
                Case Ri1 : TextGagnant = Ri2
                Case Ri2 : TextGagnant = Ri1
                Case Else : TextGagnant = ""
            End Select
            If Ri3 = "Hikiwake" Then
                Labelc5d.Text = "5-"
            Else
                ' With Ri1 "C", Ri2 "D" and Ri3 "D", TextBox195 shows "D", TextBox196 shows "C"
                ' and Labelc5d becomes "6-"; an empty column 2 with two named entrants goes to
                ' Case Else, so both boxes become empty and the label still becomes "6-".
                TextBox195.Text = Ri3 : TextBox196.Text = TextGagnant : Labelc5d.Text = "6-"
            End If
        End If

        ' The magnifier takes the icon image's full width and half its height; Height is an
        ' Integer, so an image 33 high gives 16.5, which rounds to 16. PictPrintIcon.Image must
        ' already be set when this line runs.
        Pict_loupe.Width = PictPrintIcon.Image.Width
        Pict_loupe.Height = PictPrintIcon.Image.Height / 2
        Call Met_Ctrlx_en_dessous_de_Ctlmod_Et_Centré(Pict_loupe, PictPrintIcon)
        ' Left is copied from the icon after the helper runs, so whatever horizontal position the
        ' helper chose is replaced and the two pictures share a left edge.
        Pict_loupe.Left = PictPrintIcon.Left
        ' Show comes after every fill, so the placeholders are never seen being written. Focus
        ' must follow Show because a hidden control cannot take focus.
        ' Mono shows again a hidden form in the normal state: it is put back full screen.
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        TextBox1.Focus()
        ' With a selection length of 0, the caret sits in TextBox1 with no text highlighted,
        ' placeholder included.
        TextBox1.SelectionLength = 0

    End Sub

#End Region

End Class 'Form64RI
