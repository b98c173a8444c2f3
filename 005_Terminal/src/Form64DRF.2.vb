' Initialises the form on load. This form and frmRep are first hidden and laid out, a 10-second
' timer is wired to MyTimerEvent, and the 196 text boxes are indexed in the shared TabCtrls array
' so other code can address them by number. Labels take their captions from the current language
' table TabLangCur, every indexed box is cleared, and the saved panel state and the results in
' Tab64DRFresults are loaded through helper calls. Boxes 1 to 64 are then filled from gTab entries
' 74 to 137, and blank ones get a dashed placeholder. Only then is the form shown, with focus on
' the first box; the handler reads shared state set elsewhere, such as OuvertPourAjout, TabCtrls2,
' nConcurrents, NomCat and Title.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class Form64DRF
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Runs through Handles MyBase.Load and relies on the designer having created TextBox1 to
    ''' TextBox196 and the labels. The order of steps matters: the clearing loop must run after
    ''' TabCtrls is filled and before the gTab values are written, or the loaded values would be
    ''' wiped.
    ''' </summary>
    Private Sub Form64DRF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Single counter reused by both clearing loops; each For statement reinitialises it, so no
        ' value carries over between them.
        Dim I As Integer

        ' frmRep is hidden and adjusted before this form, so its panel can be refreshed later in
        ' this handler.
        frmRep.Hide()
		  ' The target form is passed as an argument, so the same routine lays out both frmRep and
		  ' this form.
		  AjusteAffichage(frmRep)
		' Kept hidden while the boxes are filled; the single Show() at the end reveals the form
		' only once its content is in place.
		Me.Hide()
		
		' Layout adjustment is applied to this form while it is still hidden, the same way as to
		' frmRep just above.
		AjusteAffichage(Me)
		
		
		' DÉFINIT UNE TEMPO POUR AFFICHER LES LIBELLÉS EN 6 LANGUES (10 s par langue)
		AddHandler Timer1.Tick, AddressOf MyTimerEvent
		' 10000 ms gives one tick every 10 seconds, so cycling through six languages takes 6 × 10
		' s = 60 s.
		Timer1.Interval = 10000 '  en millisecondes
		' The handler is attached and the interval set before Start, so the first tick already
		' uses the 10-second interval and reaches MyTimerEvent.
		Timer1.Start()
		
		'""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
		
		
		If OuvertPourAjout Then
			' The button keeps its designer state unless OuvertPourAjout is true; nothing here
			' hides it when the flag is false.
			ButRéseau.Visible = True
		End If
		
		'"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
		'CREATE CONTROL ARRAY FROM ALL THE TEXTBOXES
		
		'FORMS MEMORY ADDRESSESS
		TabMAINbisAvanceText = Tab64DRFAvanceText
		
		' Slot 0 of TabCtrls is not filled here; slots 1 to 196 map one to one, so TabCtrls(n) is
		' TextBox n. Just before this, TabMAINbisAvanceText is assigned Tab64DRFAvanceText, so
		' shared code reading it works with this form's table.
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
		' 196 is also the upper bound of the clearing loop below, so adding boxes means extending
		' both this list and that loop.
		TabCtrls(196) = TextBox196
		
		'AVANCE DES TEXTBOX SUR ENTER IGNORÉ SUR TEXTBOX NON VISIBLES OU INACTIFS LIES
		'RÉINITIALISE LES ADDRESSES DES TEXTBOX VISIBLES OU ACTIFS AU CHARGEMENT DE LA FORME
		'POUR LES FORMES UTILISANT LES ADRESSES AFIN DE NE PAS FAIRE UN BOUCLAGE INFINI ON N'AVANCE PAS JUSQU'À 50
		For I = 1 To 50
			' TypeOf on an empty (Nothing) slot yields False, so slots of TabCtrls2 holding no
			' control are skipped instead of raising an error. TabCtrls2 is not filled in this
			' handler; its entries come from elsewhere.
			If TypeOf TabCtrls2(I) Is Control Then
				TabCtrls2(I).Text = ""
			End If
		Next I
		
		
		'ET POUR APPEL D'ENTRÉE D'UNE  FORME A PLUSIEURS TEXTBOX
		Text = NomCat & " - " & Title
		
        ' Captions are taken from TabLangCur by fixed index, so these labels follow whatever
        ' language table is current at load time. Indices 52, 38, 56 and 136 must match that
        ' table's layout.
        LabClassement.Text = TabLangCur(52)
        LabelTableau.Text = TabLangCur(38)
        LabVainqueur.Text = TabLangCur(56)
        ButtonRepêchage.Text = TabLangCur(136)
        ' A new 8-point bold font replaces the designer font of this label only; the last argument
        ' is the GDI character set.
        LabRepechage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold, GraphicsUnit.Point, 0)

        ' Str keeps a leading space for non-negative numbers, so nConcurrents = 12 gives " 12".
        ' That is followed directly by TabLangCur(25), then " - " and TabLangCur(33).
        LabRepechage.Text = Str(nConcurrents) & TabLangCur(25) & " - " & TabLangCur(33)

       

        '#######################################################################################
        For I = 1 To 196
            ' Same Nothing guard as the loop above. This empties all 196 indexed boxes, so no text
            ' from an earlier use of the form survives before the saved values are written.
            If TypeOf TabCtrls(I) Is Control Then
                TabCtrls(I).Text = ""
            End If
        Next I
        '#######################################################################################

		Call AffichePanelEnregistré()
		
		' The gTab reads below come after this call and after both AffichePanelEnregistré calls,
		' so they see the state those calls leave. Moving the reads above these calls would read
		' gTab before they run.
		ChargegTabresults(Tab64DRFresults)
		
		' frmRep gets the same panel refresh as this form, after the results have been loaded.
		Call frmRep.AffichePanelEnregistré()

		' The gTab index is the box number plus 73: TextBox1 takes gTab(74), TextBox2 takes
		' gTab(75) and TextBox64 takes gTab(137). Only boxes 1 to 64 are filled here, and boxes 65
		' to 196 get no value in this handler.
		TextBox1.Text = gTab(74)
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
		
		'SI CASE VIDE : METTRE DES - - -
		
		If Trim(TextBox1.Text) = "" Then TextBox1.Text = "- - - - - - - - - - - - - - - - -"
		' Trim makes a box holding only spaces count as empty too, so a value of "   " is also
		' replaced. The dashes become the box's real Text, so code reading these boxes later sees
		' the placeholder rather than an empty string.
		If Trim(TextBox2.Text) = "" Then TextBox2.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox3.Text) = "" Then TextBox3.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox4.Text) = "" Then TextBox4.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox5.Text) = "" Then TextBox5.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox6.Text) = "" Then TextBox6.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox7.Text) = "" Then TextBox7.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox8.Text) = "" Then TextBox8.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox9.Text) = "" Then TextBox9.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox10.Text) = "" Then TextBox10.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox11.Text) = "" Then TextBox11.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox12.Text) = "" Then TextBox12.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox13.Text) = "" Then TextBox13.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox14.Text) = "" Then TextBox14.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox15.Text) = "" Then TextBox15.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox16.Text) = "" Then TextBox16.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox17.Text) = "" Then TextBox17.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox18.Text) = "" Then TextBox18.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox19.Text) = "" Then TextBox19.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox20.Text) = "" Then TextBox20.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox21.Text) = "" Then TextBox21.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox22.Text) = "" Then TextBox22.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox23.Text) = "" Then TextBox23.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox24.Text) = "" Then TextBox24.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox25.Text) = "" Then TextBox25.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox26.Text) = "" Then TextBox26.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox27.Text) = "" Then TextBox27.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox28.Text) = "" Then TextBox28.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox29.Text) = "" Then TextBox29.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox30.Text) = "" Then TextBox30.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox31.Text) = "" Then TextBox31.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox32.Text) = "" Then TextBox32.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox33.Text) = "" Then TextBox33.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox34.Text) = "" Then TextBox34.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox35.Text) = "" Then TextBox35.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox36.Text) = "" Then TextBox36.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox37.Text) = "" Then TextBox37.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox38.Text) = "" Then TextBox38.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox39.Text) = "" Then TextBox39.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox40.Text) = "" Then TextBox40.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox41.Text) = "" Then TextBox41.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox42.Text) = "" Then TextBox42.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox43.Text) = "" Then TextBox43.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox44.Text) = "" Then TextBox44.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox45.Text) = "" Then TextBox45.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox46.Text) = "" Then TextBox46.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox47.Text) = "" Then TextBox47.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox48.Text) = "" Then TextBox48.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox49.Text) = "" Then TextBox49.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox50.Text) = "" Then TextBox50.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox51.Text) = "" Then TextBox51.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox52.Text) = "" Then TextBox52.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox53.Text) = "" Then TextBox53.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox54.Text) = "" Then TextBox54.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox55.Text) = "" Then TextBox55.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox56.Text) = "" Then TextBox56.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox57.Text) = "" Then TextBox57.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox58.Text) = "" Then TextBox58.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox59.Text) = "" Then TextBox59.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox60.Text) = "" Then TextBox60.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox61.Text) = "" Then TextBox61.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox62.Text) = "" Then TextBox62.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox63.Text) = "" Then TextBox63.Text = "- - - - - - - - - - - - - - - - -"
		If Trim(TextBox64.Text) = "" Then TextBox64.Text = "- - - - - - - - - - - - - - - - -"
		
		' Show comes after all text is set, so the form appears already filled and labelled.
		Show()
		' Focus goes to the first of the 64 filled boxes.
		TextBox1.Focus()
		' Setting the selection length to zero leaves no highlighted text, so the first keystroke
		' does not overwrite the content of TextBox1.
		TextBox1.SelectionLength = 0
	End Sub
	
End Class
