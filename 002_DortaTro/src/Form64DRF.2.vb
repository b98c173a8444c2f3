Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports ADODB
Imports VB = Microsoft.VisualBasic
Partial Public Class Form64DRF
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the 64-slot first round from gTab, marks each empty slot with a dash line, and
    ''' triggers its bout label. It then writes the 32 first-round bouts into Tab64DRFresults and
    ''' shows the finishers of result rows 79 and 80. The form stays hidden until everything is
    ''' filled.
    ''' </summary>
    Private Sub Form64DRF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Hidden first so the clearing and filling below never paint on screen; the single
        ' Me.Show() near the end is the only point where it appears.
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()

        Call AjusteAffichageTabs(Me)

        ' frmRep is prepared here too, because its panel is refreshed later in this method.
        frmRep.Hide()
        Call AjusteAffichageTabs(frmRep)

        ' This method only ever makes the network button visible; nothing here hides it when the
        ' form is not opened over the network.
        If OuvertEnRéseau = True Then ButRéseau.Visible = True

        Dim i As Integer
        Dim Cur As String
        Dim Tmp1 As String
        Dim Tmp2 As String
        Dim Tmp3 As String
        Dim TmpCat As String

        'initialise les tableaux de tempo "frmRep" et "form"
        TabMAINbisAvanceText = Tab64DRFAvanceText
        ' The TabCtrls index equals the TextBox number, 1 to 198. Slots 1 to 64 are the
        ' first-round names, and 193 to 196 show the two placement results read at the end.
        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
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

        ' Reset on every load, so no earlier bracket's final display carries over into this one.
        AfficheFinale = ""

        ' Show raises frmRep's Load the first time, so its controls exist before
        ' AffichePanelEnregistré is called on it; the next line keeps it off screen.
        ' Only the first load shows it: a reload (Alt+F, ButRéseau) left it on screen under Mono,
        ' whose Visible = False came before the window manager had mapped it.
        If Not Recharge Then frmRep.Show()
		frmRep.Visible = False 'frmrep n'est pas utile à l'utilisateur, il est use seulement par pgmtion

        ' TypeOf ... Is Control is False for an empty entry, so unset TabCtrls2 slots are skipped
        ' instead of raising a null reference.
        For i = 1 To 50
            If TypeOf TabCtrls2(i) Is Control Then
                TabCtrls2(i).Text = ""
            End If
        Next

        Me.Visible = False

        ' Window title is the category name followed by the application title.
        Me.Text = NomCat & " - " & Moduletestparam.Title

        LabClassement.Text = TabLangCur(52) 'Classement:
        LabelTableau.Text = TabLangCur(38) 'Tableau:
        LabVainqueur.Text = TabLangCur(56)  'Vainqueur:
        ButtonRepêchage.Text = TabLangCur(136) 'bouton pour gérer le tableau de repêchage
        ' The bold 8-point font is assigned in code, so any font set in the designer for this
        ' label is replaced on every load.
        LabRepechage.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ' Str puts a leading space before a non-negative number, so 12 competitors gives " 12"
        ' followed by the label text.
        LabRepechage.Text = Str(nConcurrents) & TabLangCur(25) & " - " & TabLangCur(33)

        'efface tous les textbox du tableau principal
        For i = 1 To 196
            ' Clears boxes 1 to 196 before anything is filled, so boxes 193 to 196 stay blank
            ' unless rows 79 and 80 hold a result.
            If TypeOf TabCtrls(i) Is Control Then
                TabCtrls(i).Text = ""
            End If
        Next

        ' Runs after the clear above; moving the clear after this call would erase whatever the
        ' panel display sets.
        AffichePanelEnregistré()

        ' Must run before rows 79 and 80 are read and before the first-round rows are overwritten
        ' from the text boxes.
        Call ChargegTabresults(Tab64DRFresults)

        Call frmRep.AffichePanelEnregistré()

        ' TextBoxN takes gTab(N + 73), so the 64 slots read gTab(74) through gTab(137); for
        ' example, TextBox64 takes gTab(137).
        TextBox1.Text = gTab(74) 'record bis '1ère ligne
        TextBox2.Text = gTab(75) 'record bis '2ème ligne
        TextBox3.Text = gTab(76) 'record bis '3ème ligne
        TextBox4.Text = gTab(77) 'record bis '4ème ligne
        TextBox5.Text = gTab(78) 'record bis '5ème ligne
        TextBox6.Text = gTab(79) 'record bis '6ème ligne
        TextBox7.Text = gTab(80) 'record bis '7ème ligne
        TextBox8.Text = gTab(81) 'record bis '8ème ligne
        TextBox9.Text = gTab(82) 'record bis '9ème ligne
        TextBox10.Text = gTab(83) 'record bis '10ème ligne
        TextBox11.Text = gTab(84) 'record bis '11ème ligne
        TextBox12.Text = gTab(85) 'record bis '12ème ligne
        TextBox13.Text = gTab(86) 'record bis '13ème ligne
        TextBox14.Text = gTab(87) 'record bis '14ème ligne
        TextBox15.Text = gTab(88) 'record bis '15ème ligne
        TextBox16.Text = gTab(89) 'record bis '16ème ligne
        TextBox17.Text = gTab(90) 'record bis '17ème ligne
        TextBox18.Text = gTab(91) 'record bis '18ème ligne
        TextBox19.Text = gTab(92) 'record bis '19ème ligne
        TextBox20.Text = gTab(93) 'record bis '20ème ligne
        TextBox21.Text = gTab(94) 'record bis '21ème ligne
        TextBox22.Text = gTab(95) 'record bis '22ème ligne
        TextBox23.Text = gTab(96) 'record bis '23ème ligne
        TextBox24.Text = gTab(97) 'record bis '24ème ligne
        TextBox25.Text = gTab(98) 'record bis '25ème ligne
        TextBox26.Text = gTab(99) 'record bis '26ème ligne
        TextBox27.Text = gTab(100) 'record bis '27ème ligne
        TextBox28.Text = gTab(101) 'record bis '28ème ligne
        TextBox29.Text = gTab(102) 'record bis '29ème ligne
        TextBox30.Text = gTab(103) 'record bis '30ème ligne
        TextBox31.Text = gTab(104) 'record bis '31ème ligne
        TextBox32.Text = gTab(105) 'record bis '32ème ligne
        TextBox33.Text = gTab(106) 'record bis '33ème ligne
        TextBox34.Text = gTab(107) 'record bis '34ème ligne
        TextBox35.Text = gTab(108) 'record bis '35ème ligne
        TextBox36.Text = gTab(109) 'record bis '36ème ligne
        TextBox37.Text = gTab(110) 'record bis '37ème ligne
        TextBox38.Text = gTab(111) 'record bis '38ème ligne
        TextBox39.Text = gTab(112) 'record bis '39ème ligne
        TextBox40.Text = gTab(113) 'record bis '40ème ligne
        TextBox41.Text = gTab(114) 'record bis '41ème ligne
        TextBox42.Text = gTab(115) 'record bis '42ème ligne
        TextBox43.Text = gTab(116) 'record bis '43ème ligne
        TextBox44.Text = gTab(117) 'record bis '44ème ligne
        TextBox45.Text = gTab(118) 'record bis '45ème ligne
        TextBox46.Text = gTab(119) 'record bis '46ème ligne
        TextBox47.Text = gTab(120) 'record bis '47ème ligne
        TextBox48.Text = gTab(121) 'record bis '48ème ligne
        TextBox49.Text = gTab(122) 'record bis '49ème ligne
        TextBox50.Text = gTab(123) 'record bis '50ème ligne
        TextBox51.Text = gTab(124) 'record bis '51ème ligne
        TextBox52.Text = gTab(125) 'record bis '52ème ligne
        TextBox53.Text = gTab(126) 'record bis '53ème ligne
        TextBox54.Text = gTab(127) 'record bis '54ème ligne
        TextBox55.Text = gTab(128) 'record bis '55ème ligne
        TextBox56.Text = gTab(129) 'record bis '56ème ligne
        TextBox57.Text = gTab(130) 'record bis '57ème ligne
        TextBox58.Text = gTab(131) 'record bis '58ème ligne
        TextBox59.Text = gTab(132) 'record bis '59ème ligne
        TextBox60.Text = gTab(133) 'record bis '60ème ligne
        TextBox61.Text = gTab(134) 'record bis '61ème ligne
        TextBox62.Text = gTab(135) 'record bis '62ème ligne
        TextBox63.Text = gTab(136) 'record bis '63ème ligne
        TextBox64.Text = gTab(137) 'record bis '64ème ligne

        ' An empty or all-blank slot is a bye. Slots 2k-1 and 2k share bout label k, so TextBox5
        ' and TextBox6 both use Label3_Click. The dash text is set before the click, so the
        ' handler already sees the marker; when both slots of a bout are empty, that label is
        ' clicked twice.
        If Trim(TextBox1.Text) = "" Then
            TextBox1.Text = "- - - - - - - - - - - - - - - - -"
            ' The form's own sender and arguments are passed, not the label's, so the handler gets
            ' the same values on every one of these calls.
            Call Label1_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox2.Text) = "" Then
            TextBox2.Text = "- - - - - - - - - - - - - - - - -"
            Call Label1_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS

        End If
        If Trim(TextBox3.Text) = "" Then
            TextBox3.Text = "- - - - - - - - - - - - - - - - -"
            Call Label2_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox4.Text) = "" Then
            TextBox4.Text = "- - - - - - - - - - - - - - - - -"
            Call Label2_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS

        End If
        If Trim(TextBox5.Text) = "" Then
            TextBox5.Text = "- - - - - - - - - - - - - - - - -"
            Call Label3_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox6.Text) = "" Then
            TextBox6.Text = "- - - - - - - - - - - - - - - - -"
            Call Label3_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox7.Text) = "" Then
            TextBox7.Text = "- - - - - - - - - - - - - - - - -"
            Call Label4_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox8.Text) = "" Then
            TextBox8.Text = "- - - - - - - - - - - - - - - - -"
            Call Label4_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS

        End If
        If Trim(TextBox9.Text) = "" Then
            TextBox9.Text = "- - - - - - - - - - - - - - - - -"
            Call Label5_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox10.Text) = "" Then
            TextBox10.Text = "- - - - - - - - - - - - - - - - -"
            Call Label5_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox11.Text) = "" Then
            TextBox11.Text = "- - - - - - - - - - - - - - - - -"
            Call Label6_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox12.Text) = "" Then
            TextBox12.Text = "- - - - - - - - - - - - - - - - -"
            Call Label6_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS

        End If
        If Trim(TextBox13.Text) = "" Then
            TextBox13.Text = "- - - - - - - - - - - - - - - - -"
            Call Label7_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox14.Text) = "" Then
            TextBox14.Text = "- - - - - - - - - - - - - - - - -"
            Call Label7_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox15.Text) = "" Then
            TextBox15.Text = "- - - - - - - - - - - - - - - - -"
            Call Label8_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox16.Text) = "" Then
            TextBox16.Text = "- - - - - - - - - - - - - - - - -"
            Call Label8_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox17.Text) = "" Then
            TextBox17.Text = "- - - - - - - - - - - - - - - - -"
            Call Label9_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox18.Text) = "" Then
            TextBox18.Text = "- - - - - - - - - - - - - - - - -"
            Call Label9_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox19.Text) = "" Then
            TextBox19.Text = "- - - - - - - - - - - - - - - - -"
            Call Label10_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox20.Text) = "" Then
            TextBox20.Text = "- - - - - - - - - - - - - - - - -"
            Call Label10_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox21.Text) = "" Then
            TextBox21.Text = "- - - - - - - - - - - - - - - - -"
            Call Label11_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox22.Text) = "" Then
            TextBox22.Text = "- - - - - - - - - - - - - - - - -"
            Call Label11_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox23.Text) = "" Then
            TextBox23.Text = "- - - - - - - - - - - - - - - - -"
            Call Label12_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox24.Text) = "" Then
            TextBox24.Text = "- - - - - - - - - - - - - - - - -"
            Call Label12_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox25.Text) = "" Then
            TextBox25.Text = "- - - - - - - - - - - - - - - - -"
            Call Label13_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox26.Text) = "" Then
            TextBox26.Text = "- - - - - - - - - - - - - - - - -"
            Call Label13_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox27.Text) = "" Then
            TextBox27.Text = "- - - - - - - - - - - - - - - - -"
            Call Label14_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox28.Text) = "" Then
            TextBox28.Text = "- - - - - - - - - - - - - - - - -"
            Call Label14_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox29.Text) = "" Then
            TextBox29.Text = "- - - - - - - - - - - - - - - - -"
            Call Label15_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox30.Text) = "" Then
            TextBox30.Text = "- - - - - - - - - - - - - - - - -"
            Call Label15_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox31.Text) = "" Then
            TextBox31.Text = "- - - - - - - - - - - - - - - - -"
            Call Label16_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox32.Text) = "" Then
            TextBox32.Text = "- - - - - - - - - - - - - - - - -"
            Call Label16_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox33.Text) = "" Then
            TextBox33.Text = "- - - - - - - - - - - - - - - - -"
            Call Label17_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox34.Text) = "" Then
            TextBox34.Text = "- - - - - - - - - - - - - - - - -"
            Call Label17_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox35.Text) = "" Then
            TextBox35.Text = "- - - - - - - - - - - - - - - - -"
            Call Label18_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox36.Text) = "" Then
            TextBox36.Text = "- - - - - - - - - - - - - - - - -"
            Call Label18_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox37.Text) = "" Then
            TextBox37.Text = "- - - - - - - - - - - - - - - - -"
            Call Label19_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox38.Text) = "" Then
            TextBox38.Text = "- - - - - - - - - - - - - - - - -"
            Call Label19_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox39.Text) = "" Then
            TextBox39.Text = "- - - - - - - - - - - - - - - - -"
            Call Label20_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox40.Text) = "" Then
            TextBox40.Text = "- - - - - - - - - - - - - - - - -"
            Call Label20_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox41.Text) = "" Then
            TextBox41.Text = "- - - - - - - - - - - - - - - - -"
            Call Label21_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox42.Text) = "" Then
            TextBox42.Text = "- - - - - - - - - - - - - - - - -"
            Call Label21_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox43.Text) = "" Then
            TextBox43.Text = "- - - - - - - - - - - - - - - - -"
            Call Label22_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox44.Text) = "" Then
            TextBox44.Text = "- - - - - - - - - - - - - - - - -"
            Call Label22_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox45.Text) = "" Then
            TextBox45.Text = "- - - - - - - - - - - - - - - - -"
            Call Label23_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox46.Text) = "" Then
            TextBox46.Text = "- - - - - - - - - - - - - - - - -"
            Call Label23_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox47.Text) = "" Then
            TextBox47.Text = "- - - - - - - - - - - - - - - - -"
            Call Label24_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox48.Text) = "" Then
            TextBox48.Text = "- - - - - - - - - - - - - - - - -"
            Call Label24_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox49.Text) = "" Then
            TextBox49.Text = "- - - - - - - - - - - - - - - - -"
            Call Label25_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox50.Text) = "" Then
            TextBox50.Text = "- - - - - - - - - - - - - - - - -"
            Call Label25_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox51.Text) = "" Then
            TextBox51.Text = "- - - - - - - - - - - - - - - - -"
            Call Label26_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox52.Text) = "" Then
            TextBox52.Text = "- - - - - - - - - - - - - - - - -"
            Call Label26_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox53.Text) = "" Then
            TextBox53.Text = "- - - - - - - - - - - - - - - - -"
            Call Label27_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox54.Text) = "" Then
            TextBox54.Text = "- - - - - - - - - - - - - - - - -"
            Call Label27_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox55.Text) = "" Then
            TextBox55.Text = "- - - - - - - - - - - - - - - - -"
            Call Label28_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox56.Text) = "" Then
            TextBox56.Text = "- - - - - - - - - - - - - - - - -"
            Call Label28_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox57.Text) = "" Then
            TextBox57.Text = "- - - - - - - - - - - - - - - - -"
            Call Label29_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox58.Text) = "" Then
            TextBox58.Text = "- - - - - - - - - - - - - - - - -"
            Call Label29_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox59.Text) = "" Then
            TextBox59.Text = "- - - - - - - - - - - - - - - - -"
            Call Label30_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox60.Text) = "" Then
            TextBox60.Text = "- - - - - - - - - - - - - - - - -"
            Call Label30_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox61.Text) = "" Then
            TextBox61.Text = "- - - - - - - - - - - - - - - - -"
            Call Label31_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox62.Text) = "" Then
            TextBox62.Text = "- - - - - - - - - - - - - - - - -"
            Call Label31_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox63.Text) = "" Then
            TextBox63.Text = "- - - - - - - - - - - - - - - - -"
            Call Label32_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If
        If Trim(TextBox64.Text) = "" Then
            TextBox64.Text = "- - - - - - - - - - - - - - - - -"
            Call Label32_Click(eventSender, eventArgs) '-----------ON DESINCLUE DANS L'AVANCEMENT LES MATCHes FAUSSEMENT INCLUS
        End If


        ' Row k holds bout k+1: column 0 is TextBox(2k+1) and column 1 is TextBox(2k+2), so row 31
        ' pairs TextBox63 with TextBox64. This runs after the bye marking, so byes are stored as
        ' the dash line, not as an empty string.
        Tab64DRFresults(0, 0) = TextBox1.Text 'record 1ère ligne
        Tab64DRFresults(0, 1) = TextBox2.Text 'record 2ème ligne
        Tab64DRFresults(1, 0) = TextBox3.Text 'record 3ème ligne
        Tab64DRFresults(1, 1) = TextBox4.Text 'record 4ème ligne
        Tab64DRFresults(2, 0) = TextBox5.Text 'record 5ème ligne
        Tab64DRFresults(2, 1) = TextBox6.Text 'record 6ème ligne
        Tab64DRFresults(3, 0) = TextBox7.Text 'record 7ème ligne
        Tab64DRFresults(3, 1) = TextBox8.Text 'record 8ème ligne
        Tab64DRFresults(4, 0) = TextBox9.Text 'record 9ème ligne
        Tab64DRFresults(4, 1) = TextBox10.Text 'record 10ème ligne
        Tab64DRFresults(5, 0) = TextBox11.Text 'record 11ème ligne
        Tab64DRFresults(5, 1) = TextBox12.Text 'record 12ème ligne
        Tab64DRFresults(6, 0) = TextBox13.Text 'record 13ème ligne
        Tab64DRFresults(6, 1) = TextBox14.Text 'record 14ème ligne
        Tab64DRFresults(7, 0) = TextBox15.Text 'record 15ème ligne
        Tab64DRFresults(7, 1) = TextBox16.Text 'record 16ème ligne
        Tab64DRFresults(8, 0) = TextBox17.Text 'record 17ème ligne
        Tab64DRFresults(8, 1) = TextBox18.Text 'record 18ème ligne
        Tab64DRFresults(9, 0) = TextBox19.Text 'record 19ème ligne
        Tab64DRFresults(9, 1) = TextBox20.Text 'record 20ème ligne
        Tab64DRFresults(10, 0) = TextBox21.Text 'record 21ème ligne
        Tab64DRFresults(10, 1) = TextBox22.Text 'record 22ème ligne
        Tab64DRFresults(11, 0) = TextBox23.Text 'record 23ème ligne
        Tab64DRFresults(11, 1) = TextBox24.Text 'record 24ème ligne
        Tab64DRFresults(12, 0) = TextBox25.Text 'record 25ème ligne
        Tab64DRFresults(12, 1) = TextBox26.Text 'record 26ème ligne
        Tab64DRFresults(13, 0) = TextBox27.Text 'record 27ème ligne
        Tab64DRFresults(13, 1) = TextBox28.Text 'record 28ème ligne
        Tab64DRFresults(14, 0) = TextBox29.Text 'record 29ème ligne
        Tab64DRFresults(14, 1) = TextBox30.Text 'record 30ème ligne
        Tab64DRFresults(15, 0) = TextBox31.Text 'record 31ème ligne
        Tab64DRFresults(15, 1) = TextBox32.Text 'record 32ème ligne
        Tab64DRFresults(16, 0) = TextBox33.Text 'record 33ème ligne
        Tab64DRFresults(16, 1) = TextBox34.Text 'record 34ème ligne
        Tab64DRFresults(17, 0) = TextBox35.Text 'record 35ème ligne
        Tab64DRFresults(17, 1) = TextBox36.Text 'record 36ème ligne
        Tab64DRFresults(18, 0) = TextBox37.Text 'record 37ème ligne
        Tab64DRFresults(18, 1) = TextBox38.Text 'record 38ème ligne
        Tab64DRFresults(19, 0) = TextBox39.Text 'record 39ème ligne
        Tab64DRFresults(19, 1) = TextBox40.Text 'record 40ème ligne
        Tab64DRFresults(20, 0) = TextBox41.Text 'record 41ème ligne
        Tab64DRFresults(20, 1) = TextBox42.Text 'record 42ème ligne
        Tab64DRFresults(21, 0) = TextBox43.Text 'record 43ème ligne
        Tab64DRFresults(21, 1) = TextBox44.Text 'record 44ème ligne
        Tab64DRFresults(22, 0) = TextBox45.Text 'record 45ème ligne
        Tab64DRFresults(22, 1) = TextBox46.Text 'record 46ème ligne
        Tab64DRFresults(23, 0) = TextBox47.Text 'record 47ème ligne
        Tab64DRFresults(23, 1) = TextBox48.Text 'record 48ème ligne
        Tab64DRFresults(24, 0) = TextBox49.Text 'record 49ème ligne
        Tab64DRFresults(24, 1) = TextBox50.Text 'record 50ème ligne
        Tab64DRFresults(25, 0) = TextBox51.Text 'record 51ème ligne
        Tab64DRFresults(25, 1) = TextBox52.Text 'record 52ème ligne
        Tab64DRFresults(26, 0) = TextBox53.Text 'record 53ème ligne
        Tab64DRFresults(26, 1) = TextBox54.Text 'record 54ème ligne
        Tab64DRFresults(27, 0) = TextBox55.Text 'record 55ème ligne
        Tab64DRFresults(27, 1) = TextBox56.Text 'record 56ème ligne
        Tab64DRFresults(28, 0) = TextBox57.Text 'record 57ème ligne
        Tab64DRFresults(28, 1) = TextBox58.Text 'record 58ème ligne
        Tab64DRFresults(29, 0) = TextBox59.Text 'record 59ème ligne
        Tab64DRFresults(29, 1) = TextBox60.Text 'record 60ème ligne
        Tab64DRFresults(30, 0) = TextBox61.Text 'record 61ème ligne
        Tab64DRFresults(30, 1) = TextBox62.Text 'record 62ème ligne
        Tab64DRFresults(31, 0) = TextBox63.Text 'record 63ème ligne
        Tab64DRFresults(31, 1) = TextBox64.Text 'record 64ème ligne


        '''''''''''''''AFFICHE 4EME DU TABLEAU FINAL S'IL A ETE COMPLETE (FINALE.4eme.deuxième
        If Trim(Tab64DRFresults(79, 0)) <> "" Then
            ' Columns 0 and 1 are the two competitors of this placement bout, and column 2 is the
            ' name taken from one of them. The bout counts as recorded as soon as column 0 is
            ' non-blank.
            Tmp1 = Tab64DRFresults(79, 0)
            Tmp2 = Tab64DRFresults(79, 1)
            Tmp3 = Tab64DRFresults(79, 2)
            TmpCat = Tmp3
            ' Cur is assigned only when column 2 is an exact string match for column 0 or column
            ' 1; a name differing only in spacing or case matches neither.
            If TmpCat = Tmp1 Then
                Cur = Tmp2
            ElseIf TmpCat = Tmp2 Then
                Cur = Tmp1
            End If
            '---correction
            ' A draw keeps both boxes as they are and the label "3-", as the bout itself does.
            If Tmp3 = "Hikiwake" Then
                Labelc3d.Text = "3-"
            Else
                TextBox193.Text = Tmp3
                ' The column 2 name goes to the upper box and the other competitor to the lower one.
                TextBox194.Text = Cur
                ' The "4-" label is set only once this bout has a result; otherwise it keeps whatever
                ' text it already had.
                Labelc3d.Text = "4-"
            End If

        End If
        '''''''''''''''AFFICHE 6EME DU TABLEAU FINAL S'IL A ETE COMPLETE (FINALE.6eme.deuxième
        If Trim(Tab64DRFresults(80, 0)) <> "" Then
            ' Same rule as row 79, shown in boxes 195 and 196 with the "6-" label. Cur is cleared
            ' first, so nothing the row 79 block left in it is shown here.
            Tmp1 = Tab64DRFresults(80, 0)
            Tmp2 = Tab64DRFresults(80, 1)
            Tmp3 = Tab64DRFresults(80, 2)
            TmpCat = Tmp3
            Cur = ""
            If TmpCat = Tmp1 Then
                Cur = Tmp2
            ElseIf TmpCat = Tmp2 Then
                Cur = Tmp1
            End If
            '---correction
            If Tmp3 = "Hikiwake" Then
                Labelc5d.Text = "5-"
            Else
                TextBox195.Text = Tmp3
                TextBox196.Text = Cur
                Labelc5d.Text = "6-"
            End If

        End If
        ' Height is an Integer, so the Double from / 2 is rounded to even under Option Strict Off:
        ' an image 33 high gives 16.5, which becomes 16, and 35 gives 17.5, which becomes 18.
        Pict_loupe.Width = PictPrintIcon.Image.Width
        Pict_loupe.Height = PictPrintIcon.Image.Height / 2
        ' This call sets the vertical position under the print icon; its horizontal centring is
        ' replaced by the Left assignment that follows.
        Call Met_Ctrlx_en_dessous_de_Ctlmod_Et_Centré(Pict_loupe, PictPrintIcon)

        ' Aligns the magnifier's left edge with Label79, whatever left position the centring call
        ' gave it.
        Pict_loupe.Left = Label79.Left

        ' The form is shown only after every box and result row is filled; Focus on the next line
        ' needs the form visible to take effect.
        ' Mono shows again a hidden form in the normal state: it is put back full screen.
        If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        TextBox1.Focus()
        ' Leaves no text selected in the first slot, so a typed key does not replace the whole
        ' name.
        TextBox1.SelectionLength = 0

        ' The icon width is forced to 34 only after the magnifier was sized from the icon's image.
        ' The magnifier therefore follows the image size, not this width, while the centring below
        ' uses 34.
        PictPrintIcon.Width = 34
        Call Centre_Ctlx_sur_Ctlmod(PictPrintIcon, Label79)
        ' The print icon and the network button are both centred on Label79, so they share one
        ' centre line whether or not the button is visible.
        Call Centre_Ctlx_sur_Ctlmod(ButRéseau, Label79)

    End Sub '64DRF



End Class
