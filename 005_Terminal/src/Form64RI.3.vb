' Prepares this form and frmRep behind the scenes before either is seen. It keeps both forms
' hidden, starts a ten-second timer, fills the TabCtrls table with the 196 text boxes and sets
' captions from the language table TabLangCur. It then loads results through
' AffichePanelEnregistré and ChargegTabresults(Tab64RIresults), after which the first 64 boxes
' take their text from gTab(74) to gTab(137). Empty boxes get a dashed placeholder, and the 64
' texts are copied in pairs into the 32 rows of Tab64DRFresults. Only after all of that is the
' form shown and the first box focused.
Option Strict Off
Option Explicit On
Partial Public Class Form64RI
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Handles MyBase.Load, so it runs before the form's first display. Every step below assumes the
  ''' designer has already created TextBox1 to TextBox196 and the other controls it touches, since
  ''' each is referenced directly by name.
  ''' </summary>
  Private Sub Form64RI_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    ' Hiding first keeps the form off screen while the boxes and captions are rebuilt. It becomes
    ' visible only at the final Me.Show(), so the user never sees a half-filled form.
    Me.Hide()

    ' The same adjustment is applied to this form here and to frmRep just below, so both forms are
    ' laid out alike before anything is displayed.
    AjusteAffichageTabs(Me)

    ' frmRep is hidden before its own adjustment, in the same order used for this form.
    frmRep.Hide()
    AjusteAffichageTabs(frmRep)

    ' MyTimerEvent is wired at run time with AddHandler rather than with Handles. It runs on each
    ' Tick only once the timer is started below.
    AddHandler Timer1.Tick, AddressOf MyTimerEvent

    'Stocke l'intervalle
    Timer1.Interval = 10000 'Attendra 10 secs pour libéré

    ' Started after Interval is set, so the first Tick comes 10 000 ms (10 s) after this point. It
    ' then repeats every 10 s for as long as the timer runs.
    Timer1.Start()

    'Met au moins une fois le label au milieu
    Dim PxDif As Single
    ' PxDif is half the width difference. With a label 100 wide and the icon 40, PxDif is 30, so
    ' the icon's left edge sits 30 px right of the label's. Option Strict Off lets the fractional
    ' result go into the integer Left, so a half pixel (an odd difference) is rounded by VB's
    ' conversion.
    PxDif = (Label123m.Width - PictPrintIcon.Width) / 2
    PictPrintIcon.Left = Label123m.Left + PxDif

    ' This only ever turns the button on. When OuvertPourAjout is False the button keeps the
    ' visibility given in the designer.
    If (OuvertPourAjout = True) Then
      ButRéseau.Visible = True
    End If

    ' Set before the calls further down, so any of them that read TabMAINbisAvanceText see this
    ' form's Tab64RIAvanceText.
    TabMAINbisAvanceText = Me.Tab64RIAvanceText
    ' Index n of TabCtrls holds TextBox n, from 1 to 196, and slot 0 is not assigned here. The
    ' clearing loop below walks 1 to 196 and depends on this numbering, so adding or removing a
    ' box means changing both these assignments and the loop bound.
    TabCtrls(1) = Me.TextBox1
    TabCtrls(2) = Me.TextBox2
    TabCtrls(3) = Me.TextBox3
    TabCtrls(4) = Me.TextBox4
    TabCtrls(5) = Me.TextBox5
    TabCtrls(6) = Me.TextBox6
    TabCtrls(7) = Me.TextBox7
    TabCtrls(8) = Me.TextBox8
    TabCtrls(9) = Me.TextBox9
    TabCtrls(10) = Me.TextBox10
    TabCtrls(11) = Me.TextBox11
    TabCtrls(12) = Me.TextBox12
    TabCtrls(13) = Me.TextBox13
    TabCtrls(14) = Me.TextBox14
    TabCtrls(15) = Me.TextBox15
    TabCtrls(16) = Me.TextBox16
    TabCtrls(17) = Me.TextBox17
    TabCtrls(18) = Me.TextBox18
    TabCtrls(19) = Me.TextBox19
    TabCtrls(20) = Me.TextBox20
    TabCtrls(21) = Me.TextBox21
    TabCtrls(22) = Me.TextBox22
    TabCtrls(23) = Me.TextBox23
    TabCtrls(24) = Me.TextBox24
    TabCtrls(25) = Me.TextBox25
    TabCtrls(26) = Me.TextBox26
    TabCtrls(27) = Me.TextBox27
    TabCtrls(28) = Me.TextBox28
    TabCtrls(29) = Me.TextBox29
    TabCtrls(30) = Me.TextBox30
    TabCtrls(31) = Me.TextBox31
    TabCtrls(32) = Me.TextBox32
    TabCtrls(33) = Me.TextBox33
    TabCtrls(34) = Me.TextBox34
    TabCtrls(35) = Me.TextBox35
    TabCtrls(36) = Me.TextBox36
    TabCtrls(37) = Me.TextBox37
    TabCtrls(38) = Me.TextBox38
    TabCtrls(39) = Me.TextBox39
    TabCtrls(40) = Me.TextBox40
    TabCtrls(41) = Me.TextBox41
    TabCtrls(42) = Me.TextBox42
    TabCtrls(43) = Me.TextBox43
    TabCtrls(44) = Me.TextBox44
    TabCtrls(45) = Me.TextBox45
    TabCtrls(46) = Me.TextBox46
    TabCtrls(47) = Me.TextBox47
    TabCtrls(48) = Me.TextBox48
    TabCtrls(49) = Me.TextBox49
    TabCtrls(50) = Me.TextBox50
    TabCtrls(51) = Me.TextBox51
    TabCtrls(52) = Me.TextBox52
    TabCtrls(53) = Me.TextBox53
    TabCtrls(54) = Me.TextBox54
    TabCtrls(55) = Me.TextBox55
    TabCtrls(56) = Me.TextBox56
    TabCtrls(57) = Me.TextBox57
    TabCtrls(58) = Me.TextBox58
    TabCtrls(59) = Me.TextBox59
    TabCtrls(60) = Me.TextBox60
    TabCtrls(61) = Me.TextBox61
    TabCtrls(62) = Me.TextBox62
    TabCtrls(63) = Me.TextBox63
    TabCtrls(64) = Me.TextBox64
    TabCtrls(65) = Me.TextBox65
    TabCtrls(66) = Me.TextBox66
    TabCtrls(67) = Me.TextBox67
    TabCtrls(68) = Me.TextBox68
    TabCtrls(69) = Me.TextBox69
    TabCtrls(70) = Me.TextBox70
    TabCtrls(71) = Me.TextBox71
    TabCtrls(72) = Me.TextBox72
    TabCtrls(73) = Me.TextBox73
    TabCtrls(74) = Me.TextBox74
    TabCtrls(75) = Me.TextBox75
    TabCtrls(76) = Me.TextBox76
    TabCtrls(77) = Me.TextBox77
    TabCtrls(78) = Me.TextBox78
    TabCtrls(79) = Me.TextBox79
    TabCtrls(80) = Me.TextBox80
    TabCtrls(81) = Me.TextBox81
    TabCtrls(82) = Me.TextBox82
    TabCtrls(83) = Me.TextBox83
    TabCtrls(84) = Me.TextBox84
    TabCtrls(85) = Me.TextBox85
    TabCtrls(86) = Me.TextBox86
    TabCtrls(87) = Me.TextBox87
    TabCtrls(88) = Me.TextBox88
    TabCtrls(89) = Me.TextBox89
    TabCtrls(90) = Me.TextBox90
    TabCtrls(91) = Me.TextBox91
    TabCtrls(92) = Me.TextBox92
    TabCtrls(93) = Me.TextBox93
    TabCtrls(94) = Me.TextBox94
    TabCtrls(95) = Me.TextBox95
    TabCtrls(96) = Me.TextBox96
    TabCtrls(97) = Me.TextBox97
    TabCtrls(98) = Me.TextBox98
    TabCtrls(99) = Me.TextBox99
    TabCtrls(100) = Me.TextBox100
    TabCtrls(101) = Me.TextBox101
    TabCtrls(102) = Me.TextBox102
    TabCtrls(103) = Me.TextBox103
    TabCtrls(104) = Me.TextBox104
    TabCtrls(105) = Me.TextBox105
    TabCtrls(106) = Me.TextBox106
    TabCtrls(107) = Me.TextBox107
    TabCtrls(108) = Me.TextBox108
    TabCtrls(109) = Me.TextBox109
    TabCtrls(110) = Me.TextBox110
    TabCtrls(111) = Me.TextBox111
    TabCtrls(112) = Me.TextBox112
    TabCtrls(113) = Me.TextBox113
    TabCtrls(114) = Me.TextBox114
    TabCtrls(115) = Me.TextBox115
    TabCtrls(116) = Me.TextBox116
    TabCtrls(117) = Me.TextBox117
    TabCtrls(118) = Me.TextBox118
    TabCtrls(119) = Me.TextBox119
    TabCtrls(120) = Me.TextBox120
    TabCtrls(121) = Me.TextBox121
    TabCtrls(122) = Me.TextBox122
    TabCtrls(123) = Me.TextBox123
    TabCtrls(124) = Me.TextBox124
    TabCtrls(125) = Me.TextBox125
    TabCtrls(126) = Me.TextBox126
    TabCtrls(127) = Me.TextBox127
    TabCtrls(128) = Me.TextBox128
    TabCtrls(129) = Me.TextBox129
    TabCtrls(130) = Me.TextBox130
    TabCtrls(131) = Me.TextBox131
    TabCtrls(132) = Me.TextBox132
    TabCtrls(133) = Me.TextBox133
    TabCtrls(134) = Me.TextBox134
    TabCtrls(135) = Me.TextBox135
    TabCtrls(136) = Me.TextBox136
    TabCtrls(137) = Me.TextBox137
    TabCtrls(138) = Me.TextBox138
    TabCtrls(139) = Me.TextBox139
    TabCtrls(140) = Me.TextBox140
    TabCtrls(141) = Me.TextBox141
    TabCtrls(142) = Me.TextBox142
    TabCtrls(143) = Me.TextBox143
    TabCtrls(144) = Me.TextBox144
    TabCtrls(145) = Me.TextBox145
    TabCtrls(146) = Me.TextBox146
    TabCtrls(147) = Me.TextBox147
    TabCtrls(148) = Me.TextBox148
    TabCtrls(149) = Me.TextBox149
    TabCtrls(150) = Me.TextBox150
    TabCtrls(151) = Me.TextBox151
    TabCtrls(152) = Me.TextBox152
    TabCtrls(153) = Me.TextBox153
    TabCtrls(154) = Me.TextBox154
    TabCtrls(155) = Me.TextBox155
    TabCtrls(156) = Me.TextBox156
    TabCtrls(157) = Me.TextBox157
    TabCtrls(158) = Me.TextBox158
    TabCtrls(159) = Me.TextBox159
    TabCtrls(160) = Me.TextBox160
    TabCtrls(161) = Me.TextBox161
    TabCtrls(162) = Me.TextBox162
    TabCtrls(163) = Me.TextBox163
    TabCtrls(164) = Me.TextBox164
    TabCtrls(165) = Me.TextBox165
    TabCtrls(166) = Me.TextBox166
    TabCtrls(167) = Me.TextBox167
    TabCtrls(168) = Me.TextBox168
    TabCtrls(169) = Me.TextBox169
    TabCtrls(170) = Me.TextBox170
    TabCtrls(171) = Me.TextBox171
    TabCtrls(172) = Me.TextBox172
    TabCtrls(173) = Me.TextBox173
    TabCtrls(174) = Me.TextBox174
    TabCtrls(175) = Me.TextBox175
    TabCtrls(176) = Me.TextBox176
    TabCtrls(177) = Me.TextBox177
    TabCtrls(178) = Me.TextBox178
    TabCtrls(179) = Me.TextBox179
    TabCtrls(180) = Me.TextBox180
    TabCtrls(181) = Me.TextBox181
    TabCtrls(182) = Me.TextBox182
    TabCtrls(183) = Me.TextBox183
    TabCtrls(184) = Me.TextBox184
    TabCtrls(185) = Me.TextBox185
    TabCtrls(186) = Me.TextBox186
    TabCtrls(187) = Me.TextBox187
    TabCtrls(188) = Me.TextBox188
    TabCtrls(189) = Me.TextBox189
    TabCtrls(190) = Me.TextBox190
    TabCtrls(191) = Me.TextBox191
    TabCtrls(192) = Me.TextBox192
    TabCtrls(193) = Me.TextBox193
    TabCtrls(194) = Me.TextBox194
    TabCtrls(195) = Me.TextBox195
    TabCtrls(196) = Me.TextBox196
    ' AfficheFinale is reset to an empty string on every load, before any results are read.
    AfficheFinale = ""

    ' Show runs frmRep's own Load the first time it is called and creates its window. Setting
    ' Visible to False right after leaves it loaded but off screen.
    frmRep.Show()
    frmRep.Visible = False
    ' This form stays hidden too, so the captions and text boxes can be filled without being
    ' redrawn on screen.
    Me.Visible = False

    ' The caption joins NomCat, Title and the language string at index 38 with " - " between them.
    ' The same index 38 also labels LabelTableau just below, so both show the same word.
    Me.Text = NomCat & " - " & Title & " - " & TabLangCur(38)

    ' All captions come from TabLangCur by fixed index, so switching the language table changes
    ' these texts without touching the form.
    Me.LabClassement.Text = TabLangCur(52)
    Me.LabelTableau.Text = TabLangCur(38)
    Me.LabVainqueur.Text = TabLangCur(56)

    Me.ButtonRepêchage.Text = TabLangCur(136)
    ' The bold 8-point Microsoft Sans Serif font with character set 0 is set in code, so it
    ' overrides whatever font the designer gave LabRepechage.
    LabRepechage.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
    ' Str puts a leading space before a non-negative number, so with nConcurrents = 32 the text
    ' starts with " 32". TabLangCur(25) follows directly, then " - " and TabLangCur(34).
    LabRepechage.Text = Str(nConcurrents) & TabLangCur(25) & " - " & TabLangCur(34)

    ' Empties all 196 boxes before loading. A slot that is Nothing or not a TextBox fails the
    ' TypeOf test and is skipped instead of raising an error.
    For Efx = 1 To 196
      If TypeOf TabCtrls(Efx) Is TextBox Then
        TabCtrls(Efx).Text = ""
      End If
    Next Efx

    ' Runs after the boxes are cleared, so whatever it writes is not wiped by the loop above.
    AffichePanelEnregistré()

    ' This comes before gTab is read below, so the text boxes see gTab exactly as
    ' ChargegTabresults leaves it.
    Call ChargegTabresults(Tab64RIresults)
    ' frmRep refreshes its own panel only after the results have been loaded here.
    frmRep.AffichePanelEnregistré()

    ' TextBox n takes gTab(n + 73): TextBox1 gets gTab(74) and TextBox64 gets gTab(137), a block
    ' of 64 consecutive entries. Boxes 65 to 196 get no value from gTab in this method, so they
    ' keep what the clearing loop and the calls above left them.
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

    ' A box that is empty or holds only spaces gets the dashed placeholder, because Trim strips
    ' spaces. For example, a box holding three spaces shows the dashes. This runs before the copy
    ' below, so Tab64DRFresults receives the placeholder, not an empty string.
    If Trim(TextBox1.Text) = "" Then TextBox1.Text = "- - - - - - - - - - - - - - - - -"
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

    ' The 64 texts are stored in pairs. Row r holds TextBox(2r+1) in column 0 and TextBox(2r+2) in
    ' column 1, so row 5 gets TextBox11 and TextBox12, and row 31 gets TextBox63 and TextBox64.
    ' The table must therefore accept rows 0 to 31 and columns 0 to 1.
    Tab64DRFresults(0, 0) = TextBox1.Text
    Tab64DRFresults(0, 1) = TextBox2.Text
    Tab64DRFresults(1, 0) = TextBox3.Text
    Tab64DRFresults(1, 1) = TextBox4.Text
    Tab64DRFresults(2, 0) = TextBox5.Text
    Tab64DRFresults(2, 1) = TextBox6.Text
    Tab64DRFresults(3, 0) = TextBox7.Text
    Tab64DRFresults(3, 1) = TextBox8.Text
    Tab64DRFresults(4, 0) = TextBox9.Text
    Tab64DRFresults(4, 1) = TextBox10.Text
    Tab64DRFresults(5, 0) = TextBox11.Text
    Tab64DRFresults(5, 1) = TextBox12.Text
    Tab64DRFresults(6, 0) = TextBox13.Text
    Tab64DRFresults(6, 1) = TextBox14.Text
    Tab64DRFresults(7, 0) = TextBox15.Text
    Tab64DRFresults(7, 1) = TextBox16.Text
    Tab64DRFresults(8, 0) = TextBox17.Text
    Tab64DRFresults(8, 1) = TextBox18.Text
    Tab64DRFresults(9, 0) = TextBox19.Text
    Tab64DRFresults(9, 1) = TextBox20.Text
    Tab64DRFresults(10, 0) = TextBox21.Text
    Tab64DRFresults(10, 1) = TextBox22.Text
    Tab64DRFresults(11, 0) = TextBox23.Text
    Tab64DRFresults(11, 1) = TextBox24.Text
    Tab64DRFresults(12, 0) = TextBox25.Text
    Tab64DRFresults(12, 1) = TextBox26.Text
    Tab64DRFresults(13, 0) = TextBox27.Text
    Tab64DRFresults(13, 1) = TextBox28.Text
    Tab64DRFresults(14, 0) = TextBox29.Text
    Tab64DRFresults(14, 1) = TextBox30.Text
    Tab64DRFresults(15, 0) = TextBox31.Text
    Tab64DRFresults(15, 1) = TextBox32.Text
    Tab64DRFresults(16, 0) = TextBox33.Text
    Tab64DRFresults(16, 1) = TextBox34.Text
    Tab64DRFresults(17, 0) = TextBox35.Text
    Tab64DRFresults(17, 1) = TextBox36.Text
    Tab64DRFresults(18, 0) = TextBox37.Text
    Tab64DRFresults(18, 1) = TextBox38.Text
    Tab64DRFresults(19, 0) = TextBox39.Text
    Tab64DRFresults(19, 1) = TextBox40.Text
    Tab64DRFresults(20, 0) = TextBox41.Text
    Tab64DRFresults(20, 1) = TextBox42.Text
    Tab64DRFresults(21, 0) = TextBox43.Text
    Tab64DRFresults(21, 1) = TextBox44.Text
    Tab64DRFresults(22, 0) = TextBox45.Text
    Tab64DRFresults(22, 1) = TextBox46.Text
    Tab64DRFresults(23, 0) = TextBox47.Text
    Tab64DRFresults(23, 1) = TextBox48.Text
    Tab64DRFresults(24, 0) = TextBox49.Text
    Tab64DRFresults(24, 1) = TextBox50.Text
    Tab64DRFresults(25, 0) = TextBox51.Text
    Tab64DRFresults(25, 1) = TextBox52.Text
    Tab64DRFresults(26, 0) = TextBox53.Text
    Tab64DRFresults(26, 1) = TextBox54.Text
    Tab64DRFresults(27, 0) = TextBox55.Text
    Tab64DRFresults(27, 1) = TextBox56.Text
    Tab64DRFresults(28, 0) = TextBox57.Text
    Tab64DRFresults(28, 1) = TextBox58.Text
    Tab64DRFresults(29, 0) = TextBox59.Text
    Tab64DRFresults(29, 1) = TextBox60.Text
    Tab64DRFresults(30, 0) = TextBox61.Text
    Tab64DRFresults(30, 1) = TextBox62.Text
    Tab64DRFresults(31, 0) = TextBox63.Text
    Tab64DRFresults(31, 1) = TextBox64.Text

    ' The form is shown only now, with every caption set and every box already filled.
    Me.Show()

    ' Focus is requested after Show because a control on a hidden form cannot take focus. Setting
    ' SelectionLength to 0 then leaves no text selected in the first box.
    TextBox1.Focus()
    TextBox1.SelectionLength = 0

  End Sub
End Class
