' Copies a block of 196 entries of the shared gTab array into the form's text boxes and back, and
' writes them back when the form closes. AffichePanelEnregistré fills TextBox1 to TextBox196 from
' gTab(266) to gTab(461), and SauvePanel copies the other way with the same pairing. On
' FormClosed, this panel is saved into gTab first, then frmRep saves its own panel, then
' SavegTabDnsFich runs, and frmRep is disposed last. Both copy methods must keep the same index
' offset, or a value shown in one box will be saved into a different slot.
Option Strict Off
Option Explicit On
Partial Public Class Form64RI
    Inherits Form
#Region "Gestion du panel Params Enregistrés"
    ''' <summary>
    ''' Loads the panel from gTab with no checks. TextBox n always gets gTab(n + 265), and no value
    ''' is parsed or validated here. gTab must have an upper bound of at least 461, or the first
    ''' index past its end raises IndexOutOfRangeException and the boxes after it stay unfilled.
    ''' </summary>
    Private Sub AffichePanelEnregistré()
        ' First pair of the fixed mapping: box number 1 plus 265 gives slot 266. A Nothing slot
        ' shows as an empty box, because a WinForms TextBox turns a null Text into an empty
        ' string.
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
        TextBox16.Text = gTab(281)
        TextBox17.Text = gTab(282)
        TextBox18.Text = gTab(283)
        TextBox19.Text = gTab(284)
        TextBox20.Text = gTab(285)
        TextBox21.Text = gTab(286)
        TextBox22.Text = gTab(287)
        TextBox23.Text = gTab(288)
        TextBox24.Text = gTab(289)
        TextBox25.Text = gTab(290)
        TextBox26.Text = gTab(291)
        TextBox27.Text = gTab(292)
        TextBox28.Text = gTab(293)
        TextBox29.Text = gTab(294)
        TextBox30.Text = gTab(295)
        TextBox31.Text = gTab(296)
        TextBox32.Text = gTab(297)
        TextBox33.Text = gTab(298)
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
        TextBox49.Text = gTab(314)
        ' Halfway check of the offset: TextBox50 is 50 + 265 = 315, matching the slot used for it
        ' in SauvePanel.
        TextBox50.Text = gTab(315)
        TextBox51.Text = gTab(316)
        TextBox52.Text = gTab(317)
        TextBox53.Text = gTab(318)
        TextBox54.Text = gTab(319)
        TextBox55.Text = gTab(320)
        TextBox56.Text = gTab(321)
        TextBox57.Text = gTab(322)
        TextBox58.Text = gTab(323)
        TextBox59.Text = gTab(324)
        TextBox60.Text = gTab(325)
        TextBox61.Text = gTab(326)
        TextBox62.Text = gTab(327)
        TextBox63.Text = gTab(328)
        TextBox64.Text = gTab(329)
        TextBox65.Text = gTab(330)
        TextBox66.Text = gTab(331)
        TextBox67.Text = gTab(332)
        TextBox68.Text = gTab(333)
        TextBox69.Text = gTab(334)
        TextBox70.Text = gTab(335)
        TextBox71.Text = gTab(336)
        TextBox72.Text = gTab(337)
        TextBox73.Text = gTab(338)
        TextBox74.Text = gTab(339)
        TextBox75.Text = gTab(340)
        TextBox76.Text = gTab(341)
        TextBox77.Text = gTab(342)
        TextBox78.Text = gTab(343)
        TextBox79.Text = gTab(344)
        TextBox80.Text = gTab(345)
        TextBox81.Text = gTab(346)
        TextBox82.Text = gTab(347)
        TextBox83.Text = gTab(348)
        TextBox84.Text = gTab(349)
        TextBox85.Text = gTab(350)
        TextBox86.Text = gTab(351)
        TextBox87.Text = gTab(352)
        TextBox88.Text = gTab(353)
        TextBox89.Text = gTab(354)
        TextBox90.Text = gTab(355)
        TextBox91.Text = gTab(356)
        TextBox92.Text = gTab(357)
        TextBox93.Text = gTab(358)
        TextBox94.Text = gTab(359)
        TextBox95.Text = gTab(360)
        TextBox96.Text = gTab(361)
        TextBox97.Text = gTab(362)
        TextBox98.Text = gTab(363)
        TextBox99.Text = gTab(364)
        ' TextBox100 maps to 100 + 265 = 365. Any box added or removed in the middle must shift
        ' every later index in both methods together.
        TextBox100.Text = gTab(365)
        TextBox101.Text = gTab(366)
        TextBox102.Text = gTab(367)
        TextBox103.Text = gTab(368)
        TextBox104.Text = gTab(369)
        TextBox105.Text = gTab(370)
        TextBox106.Text = gTab(371)
        TextBox107.Text = gTab(372)
        TextBox108.Text = gTab(373)
        TextBox109.Text = gTab(374)
        TextBox110.Text = gTab(375)
        TextBox111.Text = gTab(376)
        TextBox112.Text = gTab(377)
        TextBox113.Text = gTab(378)
        TextBox114.Text = gTab(379)
        TextBox115.Text = gTab(380)
        TextBox116.Text = gTab(381)
        TextBox117.Text = gTab(382)
        TextBox118.Text = gTab(383)
        TextBox119.Text = gTab(384)
        TextBox120.Text = gTab(385)
        TextBox121.Text = gTab(386)
        TextBox122.Text = gTab(387)
        TextBox123.Text = gTab(388)
        TextBox124.Text = gTab(389)
        TextBox125.Text = gTab(390)
        TextBox126.Text = gTab(391)
        TextBox127.Text = gTab(392)
        TextBox128.Text = gTab(393)
        TextBox129.Text = gTab(394)
        TextBox130.Text = gTab(395)
        TextBox131.Text = gTab(396)
        TextBox132.Text = gTab(397)
        TextBox133.Text = gTab(398)
        TextBox134.Text = gTab(399)
        TextBox135.Text = gTab(400)
        TextBox136.Text = gTab(401)
        TextBox137.Text = gTab(402)
        TextBox138.Text = gTab(403)
        TextBox139.Text = gTab(404)
        TextBox140.Text = gTab(405)
        TextBox141.Text = gTab(406)
        TextBox142.Text = gTab(407)
        TextBox143.Text = gTab(408)
        TextBox144.Text = gTab(409)
        TextBox145.Text = gTab(410)
        TextBox146.Text = gTab(411)
        TextBox147.Text = gTab(412)
        TextBox148.Text = gTab(413)
        TextBox149.Text = gTab(414)
        TextBox150.Text = gTab(415)
        TextBox151.Text = gTab(416)
        TextBox152.Text = gTab(417)
        TextBox153.Text = gTab(418)
        TextBox154.Text = gTab(419)
        TextBox155.Text = gTab(420)
        TextBox156.Text = gTab(421)
        TextBox157.Text = gTab(422)
        TextBox158.Text = gTab(423)
        TextBox159.Text = gTab(424)
        TextBox160.Text = gTab(425)
        TextBox161.Text = gTab(426)
        TextBox162.Text = gTab(427)
        TextBox163.Text = gTab(428)
        TextBox164.Text = gTab(429)
        TextBox165.Text = gTab(430)
        TextBox166.Text = gTab(431)
        TextBox167.Text = gTab(432)
        TextBox168.Text = gTab(433)
        TextBox169.Text = gTab(434)
        TextBox170.Text = gTab(435)
        TextBox171.Text = gTab(436)
        TextBox172.Text = gTab(437)
        TextBox173.Text = gTab(438)
        TextBox174.Text = gTab(439)
        TextBox175.Text = gTab(440)
        TextBox176.Text = gTab(441)
        TextBox177.Text = gTab(442)
        TextBox178.Text = gTab(443)
        TextBox179.Text = gTab(444)
        TextBox180.Text = gTab(445)
        TextBox181.Text = gTab(446)
        TextBox182.Text = gTab(447)
        TextBox183.Text = gTab(448)
        TextBox184.Text = gTab(449)
        TextBox185.Text = gTab(450)
        TextBox186.Text = gTab(451)
        TextBox187.Text = gTab(452)
        TextBox188.Text = gTab(453)
        TextBox189.Text = gTab(454)
        TextBox190.Text = gTab(455)
        TextBox191.Text = gTab(456)
        TextBox192.Text = gTab(457)
        TextBox193.Text = gTab(458)
        TextBox194.Text = gTab(459)
        TextBox195.Text = gTab(460)
        ' Last pair: 196 + 265 = 461. The loaded range is 266..461 inclusive, which is 461 - 266 +
        ' 1 = 196 slots, one per text box.
        TextBox196.Text = gTab(461)
    End Sub

    ''' <summary>
    ''' Writes every text box back into its gTab slot, the exact inverse of AffichePanelEnregistré.
    ''' It copies whatever the user typed, empty strings included, and overwrites all 196 slots each
    ''' time. A slot that held Nothing before loading comes back as an empty string after a load and
    ''' save round trip.
    ''' </summary>
    Private Sub SauvePanel()
        ' The index here must match the one read for TextBox1 in AffichePanelEnregistré. Changing
        ' one side alone would make edits land in a different slot from the one shown.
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
        gTab(281) = TextBox16.Text
        gTab(282) = TextBox17.Text
        gTab(283) = TextBox18.Text
        gTab(284) = TextBox19.Text
        gTab(285) = TextBox20.Text
        gTab(286) = TextBox21.Text
        gTab(287) = TextBox22.Text
        gTab(288) = TextBox23.Text
        gTab(289) = TextBox24.Text
        gTab(290) = TextBox25.Text
        gTab(291) = TextBox26.Text
        gTab(292) = TextBox27.Text
        gTab(293) = TextBox28.Text
        gTab(294) = TextBox29.Text
        gTab(295) = TextBox30.Text
        gTab(296) = TextBox31.Text
        gTab(297) = TextBox32.Text
        gTab(298) = TextBox33.Text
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
        gTab(314) = TextBox49.Text
        gTab(315) = TextBox50.Text
        gTab(316) = TextBox51.Text
        gTab(317) = TextBox52.Text
        gTab(318) = TextBox53.Text
        gTab(319) = TextBox54.Text
        gTab(320) = TextBox55.Text
        gTab(321) = TextBox56.Text
        gTab(322) = TextBox57.Text
        gTab(323) = TextBox58.Text
        gTab(324) = TextBox59.Text
        gTab(325) = TextBox60.Text
        gTab(326) = TextBox61.Text
        gTab(327) = TextBox62.Text
        gTab(328) = TextBox63.Text
        gTab(329) = TextBox64.Text
        gTab(330) = TextBox65.Text
        gTab(331) = TextBox66.Text
        gTab(332) = TextBox67.Text
        gTab(333) = TextBox68.Text
        gTab(334) = TextBox69.Text
        gTab(335) = TextBox70.Text
        gTab(336) = TextBox71.Text
        gTab(337) = TextBox72.Text
        gTab(338) = TextBox73.Text
        gTab(339) = TextBox74.Text
        gTab(340) = TextBox75.Text
        gTab(341) = TextBox76.Text
        gTab(342) = TextBox77.Text
        gTab(343) = TextBox78.Text
        gTab(344) = TextBox79.Text
        gTab(345) = TextBox80.Text
        gTab(346) = TextBox81.Text
        gTab(347) = TextBox82.Text
        gTab(348) = TextBox83.Text
        gTab(349) = TextBox84.Text
        gTab(350) = TextBox85.Text
        gTab(351) = TextBox86.Text
        gTab(352) = TextBox87.Text
        gTab(353) = TextBox88.Text
        gTab(354) = TextBox89.Text
        gTab(355) = TextBox90.Text
        gTab(356) = TextBox91.Text
        gTab(357) = TextBox92.Text
        gTab(358) = TextBox93.Text
        ' TextBox94 saves to 94 + 265 = 359, the same slot it was filled from.
        gTab(359) = TextBox94.Text
        gTab(360) = TextBox95.Text
        gTab(361) = TextBox96.Text
        gTab(362) = TextBox97.Text
        gTab(363) = TextBox98.Text
        gTab(364) = TextBox99.Text
        gTab(365) = TextBox100.Text
        gTab(366) = TextBox101.Text
        gTab(367) = TextBox102.Text
        gTab(368) = TextBox103.Text
        gTab(369) = TextBox104.Text
        gTab(370) = TextBox105.Text
        gTab(371) = TextBox106.Text
        gTab(372) = TextBox107.Text
        gTab(373) = TextBox108.Text
        gTab(374) = TextBox109.Text
        gTab(375) = TextBox110.Text
        gTab(376) = TextBox111.Text
        gTab(377) = TextBox112.Text
        gTab(378) = TextBox113.Text
        gTab(379) = TextBox114.Text
        gTab(380) = TextBox115.Text
        gTab(381) = TextBox116.Text
        gTab(382) = TextBox117.Text
        gTab(383) = TextBox118.Text
        gTab(384) = TextBox119.Text
        gTab(385) = TextBox120.Text
        gTab(386) = TextBox121.Text
        gTab(387) = TextBox122.Text
        gTab(388) = TextBox123.Text
        gTab(389) = TextBox124.Text
        gTab(390) = TextBox125.Text
        gTab(391) = TextBox126.Text
        gTab(392) = TextBox127.Text
        gTab(393) = TextBox128.Text
        gTab(394) = TextBox129.Text
        gTab(395) = TextBox130.Text
        gTab(396) = TextBox131.Text
        gTab(397) = TextBox132.Text
        gTab(398) = TextBox133.Text
        gTab(399) = TextBox134.Text
        gTab(400) = TextBox135.Text
        gTab(401) = TextBox136.Text
        gTab(402) = TextBox137.Text
        gTab(403) = TextBox138.Text
        gTab(404) = TextBox139.Text
        gTab(405) = TextBox140.Text
        gTab(406) = TextBox141.Text
        gTab(407) = TextBox142.Text
        gTab(408) = TextBox143.Text
        gTab(409) = TextBox144.Text
        gTab(410) = TextBox145.Text
        gTab(411) = TextBox146.Text
        gTab(412) = TextBox147.Text
        gTab(413) = TextBox148.Text
        gTab(414) = TextBox149.Text
        gTab(415) = TextBox150.Text
        gTab(416) = TextBox151.Text
        gTab(417) = TextBox152.Text
        gTab(418) = TextBox153.Text
        gTab(419) = TextBox154.Text
        gTab(420) = TextBox155.Text
        gTab(421) = TextBox156.Text
        gTab(422) = TextBox157.Text
        gTab(423) = TextBox158.Text
        gTab(424) = TextBox159.Text
        gTab(425) = TextBox160.Text
        gTab(426) = TextBox161.Text
        gTab(427) = TextBox162.Text
        gTab(428) = TextBox163.Text
        gTab(429) = TextBox164.Text
        gTab(430) = TextBox165.Text
        gTab(431) = TextBox166.Text
        gTab(432) = TextBox167.Text
        gTab(433) = TextBox168.Text
        gTab(434) = TextBox169.Text
        gTab(435) = TextBox170.Text
        gTab(436) = TextBox171.Text
        gTab(437) = TextBox172.Text
        gTab(438) = TextBox173.Text
        gTab(439) = TextBox174.Text
        gTab(440) = TextBox175.Text
        gTab(441) = TextBox176.Text
        gTab(442) = TextBox177.Text
        gTab(443) = TextBox178.Text
        gTab(444) = TextBox179.Text
        gTab(445) = TextBox180.Text
        gTab(446) = TextBox181.Text
        gTab(447) = TextBox182.Text
        gTab(448) = TextBox183.Text
        gTab(449) = TextBox184.Text
        gTab(450) = TextBox185.Text
        gTab(451) = TextBox186.Text
        gTab(452) = TextBox187.Text
        gTab(453) = TextBox188.Text
        gTab(454) = TextBox189.Text
        gTab(455) = TextBox190.Text
        gTab(456) = TextBox191.Text
        gTab(457) = TextBox192.Text
        gTab(458) = TextBox193.Text
        gTab(459) = TextBox194.Text
        gTab(460) = TextBox195.Text
        ' Last write, slot 461. No slot outside 266..461 is touched here, so other parts of gTab
        ' keep their values.
        gTab(461) = TextBox196.Text
    End Sub
    ''' <summary>
    ''' Runs after the form has closed, by any route that raises FormClosed, so the panel is saved
    ''' without an explicit save button. The order of the calls matters, as noted on each call.
    ''' </summary>
    Private Sub Form64RI_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Copies this form's boxes into gTab before anything reads gTab in the steps below.
        SauvePanel()
        ' Lets frmRep copy its own panel into gTab as well. This must come before SavegTabDnsFich
        ' so that both forms' edits are in gTab when it runs, and before frmRep is disposed,
        ' because that call reads frmRep's controls.
        frmRep.SauvePanel()
        ' Called only after both SauvePanel calls, so it sees the gTab values from both panels. If
        ' it ran earlier, the edits made on this form and on frmRep would not be in gTab yet when
        ' it runs.
        SavegTabDnsFich()
        ' Disposes frmRep last, after its panel has been read. The reference is not cleared, so
        ' later code that uses frmRep after this form closes would be working with a disposed
        ' form.
        frmRep.Dispose()
    End Sub
#End Region
End Class
