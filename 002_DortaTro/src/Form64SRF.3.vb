' Loads a 64-slot bracket sheet from the shared tables every time the form loads, keeping the form
' hidden until every field is set. The Load handler first prepares this form and frmRep, registers
' TextBox1 to TextBox198 in TabCtrls, then clears the fields and restores the saved panels. It
' then copies 64 names from gTab, puts a dash placeholder in every empty slot, and writes the 64
' pairs back into rows 0 to 31 of Tab64SRFresults. Rows 71 and 72 of that array fill two result
' box pairs. Option Strict Off lets the Double-to-Integer size assignment near the end compile.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form64SRF
	Inherits System.Windows.Forms.Form
	
	
    ''' <summary>
    ''' The order of steps matters: the TabCtrls table is built before the clearing loop uses it,
    ''' the fields are cleared before gTab and the results are written, and rows 0 to 31 of
    ''' Tab64SRFresults are filled only after the placeholders are in, so an absent player is stored
    ''' as the dash string rather than as an empty one.
    ''' </summary>
    Public Sub Form64SRF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        ' Scratch strings for the two result rows below: cv1a and cv2a hold the two competitors,
        ' cv3a holds the winner entry, cs is the value being matched and csd the other competitor.
        Dim cs, csd, cv1a, cv2a, cv3a As String
        Dim Cv1, Cv2, Cv3 As String

        ' The form stays hidden while it is filled. It is shown only by Me.Show at the end, after
        ' every slot, label and icon is set.
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        ' Recharge is True only when Tag already holds "loaded". Nothing in this method sets that
        ' tag, so a first load and a reload are told apart by whatever marks the form outside this
        ' handler.
        Me.Hide()


        ' Both forms get the same tab and display adjustment. frmRep is hidden before its own
        ' adjustment so it is not seen while it is resized.
        AjusteAffichageTabs(Me)
        frmRep.Hide()
        AjusteAffichageTabs(frmRep)

        ' The network button is only ever switched on here, never off, so a reload keeps whatever
        ' visibility it already had when OuvertEnRéseau is False.
        If OuvertEnRéseau Then
            ButRéseau.Visible = True
        End If
        ' The common TabMAINbisAvanceText name is pointed at this sheet's value before frmRep is
        ' shown further down, so frmRep is prepared while that name refers to this sheet.
        TabMAINbisAvanceText = Tab64SRFAvanceText

        ' ReDim without Preserve drops every earlier entry, so slots 0 and 199 to 300 come back
        ' empty and only slots 1 to 198 are refilled just below.
        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
        ' Each slot index equals the box number, from TabCtrls(1) = TextBox1 up to TabCtrls(198) =
        ' TextBox198, so code that loops over TabCtrls by index reaches the matching box.
        TabCtrls(1) = TextBox1
        TabCtrls(2) = TextBox2
        TabCtrls(3) = TextBox3
        TabCtrls(4) = TextBox4
        TabCtrls(5) = TextBox5
        TabCtrls(6) = TextBox6
        TabCtrls(7) = TextBox7
        TabCtrls(8) = TextBox8
        TabCtrls(9) = TextBox9
        TabCtrls(10) = TextBox10
        TabCtrls(11) = TextBox11
        TabCtrls(12) = TextBox12
        TabCtrls(13) = TextBox13
        TabCtrls(14) = TextBox14
        TabCtrls(15) = TextBox15
        TabCtrls(16) = TextBox16
        TabCtrls(17) = TextBox17
        TabCtrls(18) = TextBox18
        TabCtrls(19) = TextBox19
        TabCtrls(20) = TextBox20
        TabCtrls(21) = TextBox21
        TabCtrls(22) = TextBox22
        TabCtrls(23) = TextBox23
        TabCtrls(24) = TextBox24
        TabCtrls(25) = TextBox25
        TabCtrls(26) = TextBox26
        TabCtrls(27) = TextBox27
        TabCtrls(28) = TextBox28
        TabCtrls(29) = TextBox29
        TabCtrls(30) = TextBox30
        TabCtrls(31) = TextBox31
        TabCtrls(32) = TextBox32
        TabCtrls(33) = TextBox33
        TabCtrls(34) = TextBox34
        TabCtrls(35) = TextBox35
        TabCtrls(36) = TextBox36
        TabCtrls(37) = TextBox37
        TabCtrls(38) = TextBox38
        TabCtrls(39) = TextBox39
        TabCtrls(40) = TextBox40
        TabCtrls(41) = TextBox41
        TabCtrls(42) = TextBox42
        TabCtrls(43) = TextBox43
        TabCtrls(44) = TextBox44
        TabCtrls(45) = TextBox45
        TabCtrls(46) = TextBox46
        TabCtrls(47) = TextBox47
        TabCtrls(48) = TextBox48
        TabCtrls(49) = TextBox49
        TabCtrls(50) = TextBox50
        TabCtrls(51) = TextBox51
        TabCtrls(52) = TextBox52
        TabCtrls(53) = TextBox53
        TabCtrls(54) = TextBox54
        TabCtrls(55) = TextBox55
        TabCtrls(56) = TextBox56
        TabCtrls(57) = TextBox57
        TabCtrls(58) = TextBox58
        TabCtrls(59) = TextBox59
        TabCtrls(60) = TextBox60
        TabCtrls(61) = TextBox61
        TabCtrls(62) = TextBox62
        TabCtrls(63) = TextBox63
        TabCtrls(64) = TextBox64
        TabCtrls(65) = TextBox65
        TabCtrls(66) = TextBox66
        TabCtrls(67) = TextBox67
        TabCtrls(68) = TextBox68
        TabCtrls(69) = TextBox69
        TabCtrls(70) = TextBox70
        TabCtrls(71) = TextBox71
        TabCtrls(72) = TextBox72
        TabCtrls(73) = TextBox73
        TabCtrls(74) = TextBox74
        TabCtrls(75) = TextBox75
        TabCtrls(76) = TextBox76
        TabCtrls(77) = TextBox77
        TabCtrls(78) = TextBox78
        TabCtrls(79) = TextBox79
        TabCtrls(80) = TextBox80
        TabCtrls(81) = TextBox81
        TabCtrls(82) = TextBox82
        TabCtrls(83) = TextBox83
        TabCtrls(84) = TextBox84
        TabCtrls(85) = TextBox85
        TabCtrls(86) = TextBox86
        TabCtrls(87) = TextBox87
        TabCtrls(88) = TextBox88
        TabCtrls(89) = TextBox89
        TabCtrls(90) = TextBox90
        TabCtrls(91) = TextBox91
        TabCtrls(92) = TextBox92
        TabCtrls(93) = TextBox93
        TabCtrls(94) = TextBox94
        TabCtrls(95) = TextBox95
        TabCtrls(96) = TextBox96
        TabCtrls(97) = TextBox97
        TabCtrls(98) = TextBox98
        TabCtrls(99) = TextBox99
        TabCtrls(100) = TextBox100
        TabCtrls(101) = TextBox101
        TabCtrls(102) = TextBox102
        TabCtrls(103) = TextBox103
        TabCtrls(104) = TextBox104
        TabCtrls(105) = TextBox105
        TabCtrls(106) = TextBox106
        TabCtrls(107) = TextBox107
        TabCtrls(108) = TextBox108
        TabCtrls(109) = TextBox109
        TabCtrls(110) = TextBox110
        TabCtrls(111) = TextBox111
        TabCtrls(112) = TextBox112
        TabCtrls(113) = TextBox113
        TabCtrls(114) = TextBox114
        TabCtrls(115) = TextBox115
        TabCtrls(116) = TextBox116
        TabCtrls(117) = TextBox117
        TabCtrls(118) = TextBox118
        TabCtrls(119) = TextBox119
        TabCtrls(120) = TextBox120
        TabCtrls(121) = TextBox121
        TabCtrls(122) = TextBox122
        TabCtrls(123) = TextBox123
        TabCtrls(124) = TextBox124
        TabCtrls(125) = TextBox125
        TabCtrls(126) = TextBox126
        TabCtrls(127) = TextBox127
        TabCtrls(128) = TextBox128
        TabCtrls(129) = TextBox129
        TabCtrls(130) = TextBox130
        TabCtrls(131) = TextBox131
        TabCtrls(132) = TextBox132
        TabCtrls(133) = TextBox133
        TabCtrls(134) = TextBox134
        TabCtrls(135) = TextBox135
        TabCtrls(136) = TextBox136
        TabCtrls(137) = TextBox137
        TabCtrls(138) = TextBox138
        TabCtrls(139) = TextBox139
        TabCtrls(140) = TextBox140
        TabCtrls(141) = TextBox141
        TabCtrls(142) = TextBox142
        TabCtrls(143) = TextBox143
        TabCtrls(144) = TextBox144
        TabCtrls(145) = TextBox145
        TabCtrls(146) = TextBox146
        TabCtrls(147) = TextBox147
        TabCtrls(148) = TextBox148
        TabCtrls(149) = TextBox149
        TabCtrls(150) = TextBox150
        TabCtrls(151) = TextBox151
        TabCtrls(152) = TextBox152
        TabCtrls(153) = TextBox153
        TabCtrls(154) = TextBox154
        TabCtrls(155) = TextBox155
        TabCtrls(156) = TextBox156
        TabCtrls(157) = TextBox157
        TabCtrls(158) = TextBox158
        TabCtrls(159) = TextBox159
        TabCtrls(160) = TextBox160
        TabCtrls(161) = TextBox161
        TabCtrls(162) = TextBox162
        TabCtrls(163) = TextBox163
        TabCtrls(164) = TextBox164
        TabCtrls(165) = TextBox165
        TabCtrls(166) = TextBox166
        TabCtrls(167) = TextBox167
        TabCtrls(168) = TextBox168
        TabCtrls(169) = TextBox169
        TabCtrls(170) = TextBox170
        TabCtrls(171) = TextBox171
        TabCtrls(172) = TextBox172
        TabCtrls(173) = TextBox173
        TabCtrls(174) = TextBox174
        TabCtrls(175) = TextBox175
        TabCtrls(176) = TextBox176
        TabCtrls(177) = TextBox177
        TabCtrls(178) = TextBox178
        TabCtrls(179) = TextBox179
        TabCtrls(180) = TextBox180
        TabCtrls(181) = TextBox181
        TabCtrls(182) = TextBox182
        TabCtrls(183) = TextBox183
        TabCtrls(184) = TextBox184
        TabCtrls(185) = TextBox185
        TabCtrls(186) = TextBox186
        TabCtrls(187) = TextBox187
        TabCtrls(188) = TextBox188
        TabCtrls(189) = TextBox189
        TabCtrls(190) = TextBox190
        TabCtrls(191) = TextBox191
        TabCtrls(192) = TextBox192
        TabCtrls(193) = TextBox193
        TabCtrls(194) = TextBox194
        TabCtrls(195) = TextBox195
        TabCtrls(196) = TextBox196
        TabCtrls(197) = TextBox197
        TabCtrls(198) = TextBox198

        '----------- Fin de l'initialisation des  assignations Tabctrls() pour ModCtrls(

        AfficheFinale = ""

        '-- Set Focus frmRep pour init des assignations de  Tab64SRFAvanceText, TabCtrls et TabCtrls2
        '------------------------------------------------------------------------------------------

        ' Only the first load shows it: a reload (Alt+F, ButRéseau) left it on screen under Mono,
        ' whose Visible = False came before the window manager had mapped it.
        If Not Recharge Then frmRep.Show()
        ' On the first load Show lets frmRep create its window, running its Load event if it has
        ' not run yet, before it is hidden again at once. On a reload frmRep is only hidden.
        frmRep.Visible = False

        ' The TypeOf test skips TabCtrls2 slots that are Nothing or hold something other than a
        ' control, so only real controls among the first 26 are blanked.
        For I = 1 To 26
            If TypeOf TabCtrls2(I) Is System.Windows.Forms.Control Then
                TabCtrls2(I).Text = ""
            End If
        Next I

        Me.Visible = False

        ' The caption joins the category name and the title with " - ", so a category "Juniors"
        ' and a title "Open" give "Juniors - Open".
        Me.Text = NomCat + " - " + Title

        ' The label texts come from the current language table by fixed index, so changing the
        ' language table changes these captions on the next load.
        LabClassement.Text = TabLangCur(52)   '  "Classement",
        LabelTableau.Text = TabLangCur(38)  ' "TABLEAU: selection des Sortants",
        LabVainqueur.Text = TabLangCur(56) ' "VAINQUEUR | Finaliste 1 | Finaliste 2", "Classement", "Tour prél. | 1er Tour | 2eme Tour"
        ButtonRepêchage.Text = TabLangCur(136)
        ' The font is reset to 8-point bold on every load, so any font change made elsewhere at
        ' run time does not carry over to the next load.
        LabRepechage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Str puts a leading space before a non-negative number, so 64 competitors give " 64"
        ' followed by the two language strings joined by " - ".
        LabRepechage.Text = Str(nConcurrents) + TabLangCur(25) + " - " + TabLangCur(32)  ' " | 1/2 Finale | Finale ","2 concurrents"," | 1/2 Finale | 3 ème  Place | Finale "

        '-- Effacer les champs de saisie Controls() de la 1 ère N Tabctrls() de donnees
        '----------------------------------------------------------------------------

        For I = 1 To 196
            ' Slots 1 to 196 are blanked, while 197 and 198 keep their earlier text. Boxes 193 to
            ' 196 are refilled below only when result row 71 or 72 holds a result that is not a
            ' draw, so otherwise they stay empty.
            If TypeOf TabCtrls(I) Is System.Windows.Forms.Control Then TabCtrls(I).Text = ""
        Next I

        '------------- Raccord de l'état des panels des saisies des Titres des deux annexes
        '------------- et du resultat | stockés dans gtab(201) pour affichage correct pour le tableau princ.
        '----------------------------------------------------------------------------------------------------

        AffichePanelEnregistré()
        '------------- Raccord de l'état des panels des saisies des Titres des deux annexes
        '------------- et du resultat | stockés dans gtab(201) pour affichage correct pour le tableau secondaire.
        '---------------------------------------------------------------------------------------------------------------------

        ChargegTabresults(Tab64SRFresults)

        ' The results array is loaded by ChargegTabresults between the two panel restores, so
        ' frmRep restores its panels after the array is loaded.
        frmRep.AffichePanelEnregistré()

        '------------------------------------------------------------
        TextBox1.Text = gTab(74)
        ' Each box N takes gTab(N + 73): TextBox1 got gTab(74) just above, TextBox2 gets 75, and
        ' so on up to TextBox64 from gTab(137).
        TextBox2.Text = gTab(75)
        TextBox3.Text = gTab(76)
        TextBox4.Text = gTab(77)
        TextBox5.Text = gTab(78)
        TextBox6.Text = gTab(79)
        TextBox7.Text = gTab(80)
        TextBox8.Text = gTab(81)
        TextBox9.Text = gTab(82)
        TextBox10.Text = gTab(83)
        TextBox11.Text = gTab(84)
        TextBox12.Text = gTab(85)
        TextBox13.Text = gTab(86)
        TextBox14.Text = gTab(87)
        TextBox15.Text = gTab(88)
        TextBox16.Text = gTab(89)
        TextBox17.Text = gTab(90)
        TextBox18.Text = gTab(91)
        TextBox19.Text = gTab(92)
        TextBox20.Text = gTab(93)
        TextBox21.Text = gTab(94)
        TextBox22.Text = gTab(95)
        TextBox23.Text = gTab(96)
        TextBox24.Text = gTab(97)
        TextBox25.Text = gTab(98)
        TextBox26.Text = gTab(99)
        TextBox27.Text = gTab(100)
        TextBox28.Text = gTab(101)
        TextBox29.Text = gTab(102)
        TextBox30.Text = gTab(103)
        TextBox31.Text = gTab(104)
        TextBox32.Text = gTab(105)
        TextBox33.Text = gTab(106)
        TextBox34.Text = gTab(107)
        TextBox35.Text = gTab(108)
        TextBox36.Text = gTab(109)
        TextBox37.Text = gTab(110)
        TextBox38.Text = gTab(111)
        TextBox39.Text = gTab(112)
        TextBox40.Text = gTab(113)
        TextBox41.Text = gTab(114)
        TextBox42.Text = gTab(115)
        TextBox43.Text = gTab(116)
        TextBox44.Text = gTab(117)
        TextBox45.Text = gTab(118)
        TextBox46.Text = gTab(119)
        TextBox47.Text = gTab(120)
        TextBox48.Text = gTab(121)
        TextBox49.Text = gTab(122)
        TextBox50.Text = gTab(123)
        TextBox51.Text = gTab(124)
        TextBox52.Text = gTab(125)
        TextBox53.Text = gTab(126)
        TextBox54.Text = gTab(127)
        TextBox55.Text = gTab(128)
        TextBox56.Text = gTab(129)
        TextBox57.Text = gTab(130)
        TextBox58.Text = gTab(131)
        TextBox59.Text = gTab(132)
        TextBox60.Text = gTab(133)
        TextBox61.Text = gTab(134)
        TextBox62.Text = gTab(135)
        TextBox63.Text = gTab(136)
        TextBox64.Text = gTab(137)

        '--------------------  Mask les joueurs absents
        If Trim(TextBox1.Text) = "" Then TextBox1.Text = "- - - - - - - - - - - - - - - - -" : Label1_Click(eventSender, eventArgs)
        ' Boxes 2k-1 and 2k form one pair and share the click handler of Label k, for example
        ' boxes 63 and 64 use Label32. Trim makes a box of spaces count as empty. Each empty box
        ' gets the dash string and triggers the handler once, so a pair with both boxes empty
        ' triggers it twice. Afterwards no box from 1 to 64 is blank.
        If Trim(TextBox2.Text) = "" Then TextBox2.Text = "- - - - - - - - - - - - - - - - -" : Label1_Click(eventSender, eventArgs)
        If Trim(TextBox3.Text) = "" Then TextBox3.Text = "- - - - - - - - - - - - - - - - -" : Label2_Click(eventSender, eventArgs)
        If Trim(TextBox4.Text) = "" Then TextBox4.Text = "- - - - - - - - - - - - - - - - -" : Label2_Click(eventSender, eventArgs)
        If Trim(TextBox5.Text) = "" Then TextBox5.Text = "- - - - - - - - - - - - - - - - -" : Label3_Click(eventSender, eventArgs)
        If Trim(TextBox6.Text) = "" Then TextBox6.Text = "- - - - - - - - - - - - - - - - -" : Label3_Click(eventSender, eventArgs)
        If Trim(TextBox7.Text) = "" Then TextBox7.Text = "- - - - - - - - - - - - - - - - -" : Label4_Click(eventSender, eventArgs)
        If Trim(TextBox8.Text) = "" Then TextBox8.Text = "- - - - - - - - - - - - - - - - -" : Label4_Click(eventSender, eventArgs)
        If Trim(TextBox9.Text) = "" Then TextBox9.Text = "- - - - - - - - - - - - - - - - -" : Label5_Click(eventSender, eventArgs)
        If Trim(TextBox10.Text) = "" Then TextBox10.Text = "- - - - - - - - - - - - - - - - -" : Label5_Click(eventSender, eventArgs)
        If Trim(TextBox11.Text) = "" Then TextBox11.Text = "- - - - - - - - - - - - - - - - -" : Label6_Click(eventSender, eventArgs)
        If Trim(TextBox12.Text) = "" Then TextBox12.Text = "- - - - - - - - - - - - - - - - -" : Label6_Click(eventSender, eventArgs)
        If Trim(TextBox13.Text) = "" Then TextBox13.Text = "- - - - - - - - - - - - - - - - -" : Label7_Click(eventSender, eventArgs)
        If Trim(TextBox14.Text) = "" Then TextBox14.Text = "- - - - - - - - - - - - - - - - -" : Label7_Click(eventSender, eventArgs)
        If Trim(TextBox15.Text) = "" Then TextBox15.Text = "- - - - - - - - - - - - - - - - -" : Label8_Click(eventSender, eventArgs)
        If Trim(TextBox16.Text) = "" Then TextBox16.Text = "- - - - - - - - - - - - - - - - -" : Label8_Click(eventSender, eventArgs)
        If Trim(TextBox17.Text) = "" Then TextBox17.Text = "- - - - - - - - - - - - - - - - -" : Label9_Click(eventSender, eventArgs)
        If Trim(TextBox18.Text) = "" Then TextBox18.Text = "- - - - - - - - - - - - - - - - -" : Label9_Click(eventSender, eventArgs)
        If Trim(TextBox19.Text) = "" Then TextBox19.Text = "- - - - - - - - - - - - - - - - -" : Label10_Click(eventSender, eventArgs)
        If Trim(TextBox20.Text) = "" Then TextBox20.Text = "- - - - - - - - - - - - - - - - -" : Label10_Click(eventSender, eventArgs)
        If Trim(TextBox21.Text) = "" Then TextBox21.Text = "- - - - - - - - - - - - - - - - -" : Label11_Click(eventSender, eventArgs)
        If Trim(TextBox22.Text) = "" Then TextBox22.Text = "- - - - - - - - - - - - - - - - -" : Label11_Click(eventSender, eventArgs)
        If Trim(TextBox23.Text) = "" Then TextBox23.Text = "- - - - - - - - - - - - - - - - -" : Label12_Click(eventSender, eventArgs)
        If Trim(TextBox24.Text) = "" Then TextBox24.Text = "- - - - - - - - - - - - - - - - -" : Label12_Click(eventSender, eventArgs)
        If Trim(TextBox25.Text) = "" Then TextBox25.Text = "- - - - - - - - - - - - - - - - -" : Label13_Click(eventSender, eventArgs)
        If Trim(TextBox26.Text) = "" Then TextBox26.Text = "- - - - - - - - - - - - - - - - -" : Label13_Click(eventSender, eventArgs)
        If Trim(TextBox27.Text) = "" Then TextBox27.Text = "- - - - - - - - - - - - - - - - -" : Label14_Click(eventSender, eventArgs)
        If Trim(TextBox28.Text) = "" Then TextBox28.Text = "- - - - - - - - - - - - - - - - -" : Label14_Click(eventSender, eventArgs)
        If Trim(TextBox29.Text) = "" Then TextBox29.Text = "- - - - - - - - - - - - - - - - -" : Label15_Click(eventSender, eventArgs)
        If Trim(TextBox30.Text) = "" Then TextBox30.Text = "- - - - - - - - - - - - - - - - -" : Label15_Click(eventSender, eventArgs)
        If Trim(TextBox31.Text) = "" Then TextBox31.Text = "- - - - - - - - - - - - - - - - -" : Label16_Click(eventSender, eventArgs)
        If Trim(TextBox32.Text) = "" Then TextBox32.Text = "- - - - - - - - - - - - - - - - -" : Label16_Click(eventSender, eventArgs)
        If Trim(TextBox33.Text) = "" Then TextBox33.Text = "- - - - - - - - - - - - - - - - -" : Label17_Click(eventSender, eventArgs)
        If Trim(TextBox34.Text) = "" Then TextBox34.Text = "- - - - - - - - - - - - - - - - -" : Label17_Click(eventSender, eventArgs)
        If Trim(TextBox35.Text) = "" Then TextBox35.Text = "- - - - - - - - - - - - - - - - -" : Label18_Click(eventSender, eventArgs)
        If Trim(TextBox36.Text) = "" Then TextBox36.Text = "- - - - - - - - - - - - - - - - -" : Label18_Click(eventSender, eventArgs)
        If Trim(TextBox37.Text) = "" Then TextBox37.Text = "- - - - - - - - - - - - - - - - -" : Label19_Click(eventSender, eventArgs)
        If Trim(TextBox38.Text) = "" Then TextBox38.Text = "- - - - - - - - - - - - - - - - -" : Label19_Click(eventSender, eventArgs)
        If Trim(TextBox39.Text) = "" Then TextBox39.Text = "- - - - - - - - - - - - - - - - -" : Label20_Click(eventSender, eventArgs)
        If Trim(TextBox40.Text) = "" Then TextBox40.Text = "- - - - - - - - - - - - - - - - -" : Label20_Click(eventSender, eventArgs)
        If Trim(TextBox41.Text) = "" Then TextBox41.Text = "- - - - - - - - - - - - - - - - -" : Label21_Click(eventSender, eventArgs)
        If Trim(TextBox42.Text) = "" Then TextBox42.Text = "- - - - - - - - - - - - - - - - -" : Label21_Click(eventSender, eventArgs)
        If Trim(TextBox43.Text) = "" Then TextBox43.Text = "- - - - - - - - - - - - - - - - -" : Label22_Click(eventSender, eventArgs)
        If Trim(TextBox44.Text) = "" Then TextBox44.Text = "- - - - - - - - - - - - - - - - -" : Label22_Click(eventSender, eventArgs)
        If Trim(TextBox45.Text) = "" Then TextBox45.Text = "- - - - - - - - - - - - - - - - -" : Label23_Click(eventSender, eventArgs)
        If Trim(TextBox46.Text) = "" Then TextBox46.Text = "- - - - - - - - - - - - - - - - -" : Label23_Click(eventSender, eventArgs)
        If Trim(TextBox47.Text) = "" Then TextBox47.Text = "- - - - - - - - - - - - - - - - -" : Label24_Click(eventSender, eventArgs)
        If Trim(TextBox48.Text) = "" Then TextBox48.Text = "- - - - - - - - - - - - - - - - -" : Label24_Click(eventSender, eventArgs)
        If Trim(TextBox49.Text) = "" Then TextBox49.Text = "- - - - - - - - - - - - - - - - -" : Label25_Click(eventSender, eventArgs)
        If Trim(TextBox50.Text) = "" Then TextBox50.Text = "- - - - - - - - - - - - - - - - -" : Label25_Click(eventSender, eventArgs)
        If Trim(TextBox51.Text) = "" Then TextBox51.Text = "- - - - - - - - - - - - - - - - -" : Label26_Click(eventSender, eventArgs)
        If Trim(TextBox52.Text) = "" Then TextBox52.Text = "- - - - - - - - - - - - - - - - -" : Label26_Click(eventSender, eventArgs)
        If Trim(TextBox53.Text) = "" Then TextBox53.Text = "- - - - - - - - - - - - - - - - -" : Label27_Click(eventSender, eventArgs)
        If Trim(TextBox54.Text) = "" Then TextBox54.Text = "- - - - - - - - - - - - - - - - -" : Label27_Click(eventSender, eventArgs)
        If Trim(TextBox55.Text) = "" Then TextBox55.Text = "- - - - - - - - - - - - - - - - -" : Label28_Click(eventSender, eventArgs)
        If Trim(TextBox56.Text) = "" Then TextBox56.Text = "- - - - - - - - - - - - - - - - -" : Label28_Click(eventSender, eventArgs)
        If Trim(TextBox57.Text) = "" Then TextBox57.Text = "- - - - - - - - - - - - - - - - -" : Label29_Click(eventSender, eventArgs)
        If Trim(TextBox58.Text) = "" Then TextBox58.Text = "- - - - - - - - - - - - - - - - -" : Label29_Click(eventSender, eventArgs)
        If Trim(TextBox59.Text) = "" Then TextBox59.Text = "- - - - - - - - - - - - - - - - -" : Label30_Click(eventSender, eventArgs)
        If Trim(TextBox60.Text) = "" Then TextBox60.Text = "- - - - - - - - - - - - - - - - -" : Label30_Click(eventSender, eventArgs)
        If Trim(TextBox61.Text) = "" Then TextBox61.Text = "- - - - - - - - - - - - - - - - -" : Label31_Click(eventSender, eventArgs)
        If Trim(TextBox62.Text) = "" Then TextBox62.Text = "- - - - - - - - - - - - - - - - -" : Label31_Click(eventSender, eventArgs)
        If Trim(TextBox63.Text) = "" Then TextBox63.Text = "- - - - - - - - - - - - - - - - -" : Label32_Click(eventSender, eventArgs)
        If Trim(TextBox64.Text) = "" Then TextBox64.Text = "- - - - - - - - - - - - - - - - -" : Label32_Click(eventSender, eventArgs)

        ' Row k of the results array takes the pair TextBox(2k+1) and TextBox(2k+2), from row 0
        ' (boxes 1 and 2) to row 31 (boxes 63 and 64). Dash placeholders are stored here as well.
        Tab64SRFresults(0, 0) = TextBox1.Text
        Tab64SRFresults(0, 1) = TextBox2.Text
        Tab64SRFresults(1, 0) = TextBox3.Text
        Tab64SRFresults(1, 1) = TextBox4.Text
        Tab64SRFresults(2, 0) = TextBox5.Text
        Tab64SRFresults(2, 1) = TextBox6.Text
        Tab64SRFresults(3, 0) = TextBox7.Text
        Tab64SRFresults(3, 1) = TextBox8.Text
        Tab64SRFresults(4, 0) = TextBox9.Text
        Tab64SRFresults(4, 1) = TextBox10.Text
        Tab64SRFresults(5, 0) = TextBox11.Text
        Tab64SRFresults(5, 1) = TextBox12.Text
        Tab64SRFresults(6, 0) = TextBox13.Text
        Tab64SRFresults(6, 1) = TextBox14.Text
        Tab64SRFresults(7, 0) = TextBox15.Text
        Tab64SRFresults(7, 1) = TextBox16.Text
        Tab64SRFresults(8, 0) = TextBox17.Text
        Tab64SRFresults(8, 1) = TextBox18.Text
        Tab64SRFresults(9, 0) = TextBox19.Text
        Tab64SRFresults(9, 1) = TextBox20.Text
        Tab64SRFresults(10, 0) = TextBox21.Text
        Tab64SRFresults(10, 1) = TextBox22.Text
        Tab64SRFresults(11, 0) = TextBox23.Text
        Tab64SRFresults(11, 1) = TextBox24.Text
        Tab64SRFresults(12, 0) = TextBox25.Text
        Tab64SRFresults(12, 1) = TextBox26.Text
        Tab64SRFresults(13, 0) = TextBox27.Text
        Tab64SRFresults(13, 1) = TextBox28.Text
        Tab64SRFresults(14, 0) = TextBox29.Text
        Tab64SRFresults(14, 1) = TextBox30.Text
        Tab64SRFresults(15, 0) = TextBox31.Text
        Tab64SRFresults(15, 1) = TextBox32.Text
        Tab64SRFresults(16, 0) = TextBox33.Text
        Tab64SRFresults(16, 1) = TextBox34.Text
        Tab64SRFresults(17, 0) = TextBox35.Text
        Tab64SRFresults(17, 1) = TextBox36.Text
        Tab64SRFresults(18, 0) = TextBox37.Text
        Tab64SRFresults(18, 1) = TextBox38.Text
        Tab64SRFresults(19, 0) = TextBox39.Text
        Tab64SRFresults(19, 1) = TextBox40.Text
        Tab64SRFresults(20, 0) = TextBox41.Text
        Tab64SRFresults(20, 1) = TextBox42.Text
        Tab64SRFresults(21, 0) = TextBox43.Text
        Tab64SRFresults(21, 1) = TextBox44.Text
        Tab64SRFresults(22, 0) = TextBox45.Text
        Tab64SRFresults(22, 1) = TextBox46.Text
        Tab64SRFresults(23, 0) = TextBox47.Text
        Tab64SRFresults(23, 1) = TextBox48.Text
        Tab64SRFresults(24, 0) = TextBox49.Text
        Tab64SRFresults(24, 1) = TextBox50.Text
        Tab64SRFresults(25, 0) = TextBox51.Text
        Tab64SRFresults(25, 1) = TextBox52.Text
        Tab64SRFresults(26, 0) = TextBox53.Text
        Tab64SRFresults(26, 1) = TextBox54.Text
        Tab64SRFresults(27, 0) = TextBox55.Text
        Tab64SRFresults(27, 1) = TextBox56.Text
        Tab64SRFresults(28, 0) = TextBox57.Text
        Tab64SRFresults(28, 1) = TextBox58.Text
        Tab64SRFresults(29, 0) = TextBox59.Text
        Tab64SRFresults(29, 1) = TextBox60.Text
        Tab64SRFresults(30, 0) = TextBox61.Text
        Tab64SRFresults(30, 1) = TextBox62.Text
        Tab64SRFresults(31, 0) = TextBox63.Text
        Tab64SRFresults(31, 1) = TextBox64.Text

        '-----------------------------  Affichage Table secondaire ----------------------------------

        If Trim(Tab64SRFresults(35 + 36, 0)) <> "" Then
            ' Row 71 is not written in this method, so it is used as the array already holds it:
            ' columns 0 and 1 are the two competitors and column 2 is the winner entry. The block
            ' runs only when column 0 is not blank after Trim.
            cv1a = Tab64SRFresults(35 + 36, 0)
            cv2a = Tab64SRFresults(35 + 36, 1)
            cv3a = Tab64SRFresults(35 + 36, 2)
            cs = cv3a
            ' Select Case takes the first matching case. For example, ("Ito", "Sato", "Sato")
            ' gives csd = "Ito". If both competitors equal the winner, csd gets column 1. If the
            ' winner matches neither, csd keeps its unset value, and that blanks TextBox194 below.
            Select Case cs
                Case cv1a
                    csd = cv2a
                Case cv2a
                    csd = cv1a
            End Select
            ' A draw keeps both boxes as they are and the label "3-", as the bout itself does.
            If cv3a = "Hikiwake" Then
                ' A draw changes only the label. Boxes 193 and 194 stay as the clearing loop left
                ' them, which is empty.
                Labelc3d.Text = "3-"
            Else
                ' The winner goes to TextBox193 and the other competitor to TextBox194, so ("Ito",
                ' "Sato", "Sato") shows "Sato" then "Ito", with the label "4-".
                TextBox193.Text = cv3a
                TextBox194.Text = csd
                Labelc3d.Text = "4-"
            End If
        End If

        ' Row 72 uses the same column layout and the same test as row 71, and it fills boxes 195
        ' and 196 and Labelc5d. When column 0 is blank, neither the boxes nor the label are
        ' touched.
        If Trim(Tab64SRFresults(36 + 36, 0)) <> "" Then
            cv1a = Tab64SRFresults(36 + 36, 0)
            cv2a = Tab64SRFresults(36 + 36, 1)
            cv3a = Tab64SRFresults(36 + 36, 2)
            cs = cv3a
            ' csd is reset here, so a winner entry that matches neither competitor leaves
            ' TextBox196 set to an empty string instead of a value left from row 71.
            csd = ""
            Select Case cs
                Case cv1a
                    csd = cv2a
                Case cv2a
                    csd = cv1a
            End Select
            If cv3a = "Hikiwake" Then
                ' A draw keeps boxes 195 and 196 empty from the clearing loop and sets the label
                ' to "5-". A decided bout sets the label to "6-".
                Labelc5d.Text = "5-"
            Else
                TextBox195.Text = cv3a
                TextBox196.Text = csd
                Labelc5d.Text = "6-"
            End If
        End If

        '----------------------
        PictPrintIcon.Width = 34
        ' The width is set to 34 before centring, so the print icon is centred on Label71 using
        ' that width. The network button is centred on the same label.
        Centre_Ctlx_sur_Ctlmod(PictPrintIcon, Label71)
        Centre_Ctlx_sur_Ctlmod(ButRéseau, Label71)


        ' The magnifier takes the image's width and half its height. The Double result of the
        ' division is rounded to even on assignment, so an image 33 pixels high gives 16.5, which
        ' becomes 16.
        Pict_loupe.Width = PictPrintIcon.Image.Width
        Pict_loupe.Height = PictPrintIcon.Image.Height / 2
        Met_Ctrlx_en_dessous_de_Ctlmod_Et_Centré(Pict_loupe, PictPrintIcon)
        ' This line replaces whatever horizontal position the helper gave, so the magnifier's left
        ' edge lines up with the print icon's left edge.
        Pict_loupe.Left = PictPrintIcon.Left

        ' Mono shows again a hidden form in the normal state: it is put back full screen.
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized


        ' SelectionLength 0 leaves no text selected in the first name box, so the first keystroke
        ' does not replace the name or the placeholder in it.
        TextBox1.Focus()
        TextBox1.SelectionLength = 0

    End Sub

End Class
