' Mirrors a fixed slice of the shared table ModuleTestParam.gTab, entries 462 through 643, onto
' the 182 text boxes of this form and back again, pairing TextBoxN with gTab(N + 461).
' AffichePanelEnregistré fills the boxes from the table and SauvePanel writes the boxes into the
' table; the two use the same pairings, so changing one mapping without the other would move
' values into the wrong boxes between sessions. RangeDonDansTab64RIresults records one match into
' a row of Tab64RIresults and then saves in a fixed order: the result table, then the panel into
' gTab, then gTab to its file. The tableau button only hides the form, so the boxes keep their
' text for a later display or save.
Imports System.Drawing.Drawing2D

Partial Public Class Form64RIrep
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills all 182 text boxes from the shared table, one fixed pairing per box: TextBoxN receives
    ''' gTab(N + 461), so TextBox1 gets gTab(462) and TextBox182 gets gTab(643). Any text typed into
    ''' the boxes since the last SauvePanel is overwritten, so calling this after edits discards
    ''' them. The method only reads the table and writes nothing back. If gTab holds fewer than 644
    ''' entries, the read fails partway and the boxes assigned before that point keep their new text
    ''' while the rest keep their old text.
    ''' </summary>
    Friend Sub AffichePanelEnregistré()


        ' First run: TextBox1 to TextBox64 take gTab(462) to gTab(525), 64 entries; checking the
        ' end, 64 + 461 = 525.
        TextBox1.Text = ModuleTestParam.gTab(462)
        TextBox2.Text = ModuleTestParam.gTab(463)
        TextBox3.Text = ModuleTestParam.gTab(464)
        TextBox4.Text = ModuleTestParam.gTab(465)
        TextBox5.Text = ModuleTestParam.gTab(466)
        TextBox6.Text = ModuleTestParam.gTab(467)
        TextBox7.Text = ModuleTestParam.gTab(468)
        TextBox8.Text = ModuleTestParam.gTab(469)
        TextBox9.Text = ModuleTestParam.gTab(470)
        TextBox10.Text = ModuleTestParam.gTab(471)
        TextBox11.Text = ModuleTestParam.gTab(472)
        TextBox12.Text = ModuleTestParam.gTab(473)
        TextBox13.Text = ModuleTestParam.gTab(474)
        TextBox14.Text = ModuleTestParam.gTab(475)
        TextBox15.Text = ModuleTestParam.gTab(476)
        TextBox16.Text = ModuleTestParam.gTab(477)
        TextBox17.Text = ModuleTestParam.gTab(478)
        TextBox18.Text = ModuleTestParam.gTab(479)
        TextBox19.Text = ModuleTestParam.gTab(480)
        TextBox20.Text = ModuleTestParam.gTab(481)
        TextBox21.Text = ModuleTestParam.gTab(482)
        TextBox22.Text = ModuleTestParam.gTab(483)
        TextBox23.Text = ModuleTestParam.gTab(484)
        TextBox24.Text = ModuleTestParam.gTab(485)
        TextBox25.Text = ModuleTestParam.gTab(486)
        TextBox26.Text = ModuleTestParam.gTab(487)
        TextBox27.Text = ModuleTestParam.gTab(488)
        TextBox28.Text = ModuleTestParam.gTab(489)
        TextBox29.Text = ModuleTestParam.gTab(490)
        TextBox30.Text = ModuleTestParam.gTab(491)
        TextBox31.Text = ModuleTestParam.gTab(492)
        TextBox32.Text = ModuleTestParam.gTab(493)
        TextBox33.Text = ModuleTestParam.gTab(494)
        TextBox34.Text = ModuleTestParam.gTab(495)
        TextBox35.Text = ModuleTestParam.gTab(496)
        TextBox36.Text = ModuleTestParam.gTab(497)
        TextBox37.Text = ModuleTestParam.gTab(498)
        TextBox38.Text = ModuleTestParam.gTab(499)
        TextBox39.Text = ModuleTestParam.gTab(500)
        TextBox40.Text = ModuleTestParam.gTab(501)
        TextBox41.Text = ModuleTestParam.gTab(502)
        TextBox42.Text = ModuleTestParam.gTab(503)
        TextBox43.Text = ModuleTestParam.gTab(504)
        TextBox44.Text = ModuleTestParam.gTab(505)
        TextBox45.Text = ModuleTestParam.gTab(506)
        TextBox46.Text = ModuleTestParam.gTab(507)
        TextBox47.Text = ModuleTestParam.gTab(508)
        TextBox48.Text = ModuleTestParam.gTab(509)
        TextBox49.Text = ModuleTestParam.gTab(510)
        TextBox50.Text = ModuleTestParam.gTab(511)
        TextBox51.Text = ModuleTestParam.gTab(512)
        TextBox52.Text = ModuleTestParam.gTab(513)
        TextBox53.Text = ModuleTestParam.gTab(514)
        TextBox54.Text = ModuleTestParam.gTab(515)
        TextBox55.Text = ModuleTestParam.gTab(516)
        TextBox56.Text = ModuleTestParam.gTab(517)
        TextBox57.Text = ModuleTestParam.gTab(518)
        TextBox58.Text = ModuleTestParam.gTab(519)
        TextBox59.Text = ModuleTestParam.gTab(520)
        TextBox60.Text = ModuleTestParam.gTab(521)
        TextBox61.Text = ModuleTestParam.gTab(522)
        TextBox62.Text = ModuleTestParam.gTab(523)
        TextBox63.Text = ModuleTestParam.gTab(524)
        TextBox64.Text = ModuleTestParam.gTab(525)

        ' Second run: TextBox65 to TextBox109 take gTab(526) to gTab(570), 45 entries with the
        ' same offset of 461 and no gap after 525.
        TextBox65.Text = ModuleTestParam.gTab(526)
        TextBox66.Text = ModuleTestParam.gTab(527)
        TextBox67.Text = ModuleTestParam.gTab(528)
        TextBox68.Text = ModuleTestParam.gTab(529)
        TextBox69.Text = ModuleTestParam.gTab(530)
        TextBox70.Text = ModuleTestParam.gTab(531)
        TextBox71.Text = ModuleTestParam.gTab(532)
        TextBox72.Text = ModuleTestParam.gTab(533)
        TextBox73.Text = ModuleTestParam.gTab(534)
        TextBox74.Text = ModuleTestParam.gTab(535)
        TextBox75.Text = ModuleTestParam.gTab(536)
        TextBox76.Text = ModuleTestParam.gTab(537)
        TextBox77.Text = ModuleTestParam.gTab(538)
        TextBox78.Text = ModuleTestParam.gTab(539)
        TextBox79.Text = ModuleTestParam.gTab(540)
        TextBox80.Text = ModuleTestParam.gTab(541)
        TextBox81.Text = ModuleTestParam.gTab(542)
        TextBox82.Text = ModuleTestParam.gTab(543)
        TextBox83.Text = ModuleTestParam.gTab(544)
        TextBox84.Text = ModuleTestParam.gTab(545)
        TextBox85.Text = ModuleTestParam.gTab(546)
        TextBox86.Text = ModuleTestParam.gTab(547)
        TextBox87.Text = ModuleTestParam.gTab(548)
        TextBox88.Text = ModuleTestParam.gTab(549)
        TextBox89.Text = ModuleTestParam.gTab(550)
        TextBox90.Text = ModuleTestParam.gTab(551)
        TextBox91.Text = ModuleTestParam.gTab(552)
        TextBox92.Text = ModuleTestParam.gTab(553)
        TextBox93.Text = ModuleTestParam.gTab(554)
        TextBox94.Text = ModuleTestParam.gTab(555)
        TextBox95.Text = ModuleTestParam.gTab(556)
        TextBox96.Text = ModuleTestParam.gTab(557)
        TextBox97.Text = ModuleTestParam.gTab(558)
        TextBox98.Text = ModuleTestParam.gTab(559)
        TextBox99.Text = ModuleTestParam.gTab(560)
        TextBox100.Text = ModuleTestParam.gTab(561)
        TextBox101.Text = ModuleTestParam.gTab(562)
        TextBox102.Text = ModuleTestParam.gTab(563)
        TextBox103.Text = ModuleTestParam.gTab(564)
        TextBox104.Text = ModuleTestParam.gTab(565)
        TextBox105.Text = ModuleTestParam.gTab(566)
        TextBox106.Text = ModuleTestParam.gTab(567)
        TextBox107.Text = ModuleTestParam.gTab(568)
        TextBox108.Text = ModuleTestParam.gTab(569)
        TextBox109.Text = ModuleTestParam.gTab(570)


        ' Third run: TextBox110 to TextBox182 take gTab(571) to gTab(643), 73 entries; 64 + 45 +
        ' 73 = 182 boxes in all, and gTab(643) is the highest index this form touches.
        TextBox110.Text = ModuleTestParam.gTab(571)
        TextBox111.Text = ModuleTestParam.gTab(572)
        TextBox112.Text = ModuleTestParam.gTab(573)
        TextBox113.Text = ModuleTestParam.gTab(574)
        TextBox114.Text = ModuleTestParam.gTab(575)
        TextBox115.Text = ModuleTestParam.gTab(576)
        TextBox116.Text = ModuleTestParam.gTab(577)
        TextBox117.Text = ModuleTestParam.gTab(578)
        TextBox118.Text = ModuleTestParam.gTab(579)
        TextBox119.Text = ModuleTestParam.gTab(580)
        TextBox120.Text = ModuleTestParam.gTab(581)
        TextBox121.Text = ModuleTestParam.gTab(582)
        TextBox122.Text = ModuleTestParam.gTab(583)
        TextBox123.Text = ModuleTestParam.gTab(584)
        TextBox124.Text = ModuleTestParam.gTab(585)
        TextBox125.Text = ModuleTestParam.gTab(586)
        TextBox126.Text = ModuleTestParam.gTab(587)
        TextBox127.Text = ModuleTestParam.gTab(588)
        TextBox128.Text = ModuleTestParam.gTab(589)
        TextBox129.Text = ModuleTestParam.gTab(590)
        TextBox130.Text = ModuleTestParam.gTab(591)
        TextBox131.Text = ModuleTestParam.gTab(592)
        TextBox132.Text = ModuleTestParam.gTab(593)
        TextBox133.Text = ModuleTestParam.gTab(594)
        TextBox134.Text = ModuleTestParam.gTab(595)
        TextBox135.Text = ModuleTestParam.gTab(596)
        TextBox136.Text = ModuleTestParam.gTab(597)
        TextBox137.Text = ModuleTestParam.gTab(598)
        TextBox138.Text = ModuleTestParam.gTab(599)
        TextBox139.Text = ModuleTestParam.gTab(600)
        TextBox140.Text = ModuleTestParam.gTab(601)
        TextBox141.Text = ModuleTestParam.gTab(602)
        TextBox142.Text = ModuleTestParam.gTab(603)
        TextBox143.Text = ModuleTestParam.gTab(604)
        TextBox144.Text = ModuleTestParam.gTab(605)
        TextBox145.Text = ModuleTestParam.gTab(606)
        TextBox146.Text = ModuleTestParam.gTab(607)
        TextBox147.Text = ModuleTestParam.gTab(608)
        TextBox148.Text = ModuleTestParam.gTab(609)
        TextBox149.Text = ModuleTestParam.gTab(610)
        TextBox150.Text = ModuleTestParam.gTab(611)
        TextBox151.Text = ModuleTestParam.gTab(612)
        TextBox152.Text = ModuleTestParam.gTab(613)
        TextBox153.Text = ModuleTestParam.gTab(614)
        TextBox154.Text = ModuleTestParam.gTab(615)
        TextBox155.Text = ModuleTestParam.gTab(616)
        TextBox156.Text = ModuleTestParam.gTab(617)
        TextBox157.Text = ModuleTestParam.gTab(618)
        TextBox158.Text = ModuleTestParam.gTab(619)
        TextBox159.Text = ModuleTestParam.gTab(620)
        TextBox160.Text = ModuleTestParam.gTab(621)
        TextBox161.Text = ModuleTestParam.gTab(622)
        TextBox162.Text = ModuleTestParam.gTab(623)
        TextBox163.Text = ModuleTestParam.gTab(624)
        TextBox164.Text = ModuleTestParam.gTab(625)
        TextBox165.Text = ModuleTestParam.gTab(626)
        TextBox166.Text = ModuleTestParam.gTab(627)
        TextBox167.Text = ModuleTestParam.gTab(628)
        TextBox168.Text = ModuleTestParam.gTab(629)
        TextBox169.Text = ModuleTestParam.gTab(630)
        TextBox170.Text = ModuleTestParam.gTab(631)
        TextBox171.Text = ModuleTestParam.gTab(632)
        TextBox172.Text = ModuleTestParam.gTab(633)
        TextBox173.Text = ModuleTestParam.gTab(634)
        TextBox174.Text = ModuleTestParam.gTab(635)
        TextBox175.Text = ModuleTestParam.gTab(636)
        TextBox176.Text = ModuleTestParam.gTab(637)
        TextBox177.Text = ModuleTestParam.gTab(638)
        TextBox178.Text = ModuleTestParam.gTab(639)
        TextBox179.Text = ModuleTestParam.gTab(640)
        TextBox180.Text = ModuleTestParam.gTab(641)
        TextBox181.Text = ModuleTestParam.gTab(642)
        TextBox182.Text = ModuleTestParam.gTab(643)

    End Sub

    ''' <summary>
    ''' Writes the current text of every box into the same gTab slots that AffichePanelEnregistré
    ''' reads, so TextBoxN goes to gTab(N + 461). Only the in-memory table changes here;
    ''' RangeDonDansTab64RIresults calls SavegTabDnsFich afterwards to store it. Text is copied
    ''' exactly as shown, with no trimming or checking, so an empty box stores an empty string over
    ''' whatever that slot held. If a pairing here differed from the display method, a value shown
    ''' in one box would be saved into another box's slot and reappear there on the next display.
    ''' </summary>
    Friend Sub SauvePanel()
        ' TextBox1 to TextBox64 go into gTab(462) to gTab(525); if gTab is shorter than 644
        ' entries, the write fails partway and the slots written before the failure keep their new
        ' values.
        ModuleTestParam.gTab(462) = TextBox1.Text
        ModuleTestParam.gTab(463) = TextBox2.Text
        ModuleTestParam.gTab(464) = TextBox3.Text
        ModuleTestParam.gTab(465) = TextBox4.Text
        ModuleTestParam.gTab(466) = TextBox5.Text
        ModuleTestParam.gTab(467) = TextBox6.Text
        ModuleTestParam.gTab(468) = TextBox7.Text
        ModuleTestParam.gTab(469) = TextBox8.Text
        ModuleTestParam.gTab(470) = TextBox9.Text
        ModuleTestParam.gTab(471) = TextBox10.Text
        ModuleTestParam.gTab(472) = TextBox11.Text
        ModuleTestParam.gTab(473) = TextBox12.Text
        ModuleTestParam.gTab(474) = TextBox13.Text
        ModuleTestParam.gTab(475) = TextBox14.Text
        ModuleTestParam.gTab(476) = TextBox15.Text
        ModuleTestParam.gTab(477) = TextBox16.Text
        ModuleTestParam.gTab(478) = TextBox17.Text
        ModuleTestParam.gTab(479) = TextBox18.Text
        ModuleTestParam.gTab(480) = TextBox19.Text
        ModuleTestParam.gTab(481) = TextBox20.Text
        ModuleTestParam.gTab(482) = TextBox21.Text
        ModuleTestParam.gTab(483) = TextBox22.Text
        ModuleTestParam.gTab(484) = TextBox23.Text
        ModuleTestParam.gTab(485) = TextBox24.Text
        ModuleTestParam.gTab(486) = TextBox25.Text
        ModuleTestParam.gTab(487) = TextBox26.Text
        ModuleTestParam.gTab(488) = TextBox27.Text
        ModuleTestParam.gTab(489) = TextBox28.Text
        ModuleTestParam.gTab(490) = TextBox29.Text
        ModuleTestParam.gTab(491) = TextBox30.Text
        ModuleTestParam.gTab(492) = TextBox31.Text
        ModuleTestParam.gTab(493) = TextBox32.Text
        ModuleTestParam.gTab(494) = TextBox33.Text
        ModuleTestParam.gTab(495) = TextBox34.Text
        ModuleTestParam.gTab(496) = TextBox35.Text
        ModuleTestParam.gTab(497) = TextBox36.Text
        ModuleTestParam.gTab(498) = TextBox37.Text
        ModuleTestParam.gTab(499) = TextBox38.Text
        ModuleTestParam.gTab(500) = TextBox39.Text
        ModuleTestParam.gTab(501) = TextBox40.Text
        ModuleTestParam.gTab(502) = TextBox41.Text
        ModuleTestParam.gTab(503) = TextBox42.Text
        ModuleTestParam.gTab(504) = TextBox43.Text
        ModuleTestParam.gTab(505) = TextBox44.Text
        ModuleTestParam.gTab(506) = TextBox45.Text
        ModuleTestParam.gTab(507) = TextBox46.Text
        ModuleTestParam.gTab(508) = TextBox47.Text
        ModuleTestParam.gTab(509) = TextBox48.Text
        ModuleTestParam.gTab(510) = TextBox49.Text
        ModuleTestParam.gTab(511) = TextBox50.Text
        ModuleTestParam.gTab(512) = TextBox51.Text
        ModuleTestParam.gTab(513) = TextBox52.Text
        ModuleTestParam.gTab(514) = TextBox53.Text
        ModuleTestParam.gTab(515) = TextBox54.Text
        ModuleTestParam.gTab(516) = TextBox55.Text
        ModuleTestParam.gTab(517) = TextBox56.Text
        ModuleTestParam.gTab(518) = TextBox57.Text
        ModuleTestParam.gTab(519) = TextBox58.Text
        ModuleTestParam.gTab(520) = TextBox59.Text
        ModuleTestParam.gTab(521) = TextBox60.Text
        ModuleTestParam.gTab(522) = TextBox61.Text
        ModuleTestParam.gTab(523) = TextBox62.Text
        ModuleTestParam.gTab(524) = TextBox63.Text
        ModuleTestParam.gTab(525) = TextBox64.Text


        ' TextBox65 to TextBox109 go into gTab(526) to gTab(570), continuing the same offset of
        ' 461.
        ModuleTestParam.gTab(526) = TextBox65.Text
        ModuleTestParam.gTab(527) = TextBox66.Text
        ModuleTestParam.gTab(528) = TextBox67.Text
        ModuleTestParam.gTab(529) = TextBox68.Text
        ModuleTestParam.gTab(530) = TextBox69.Text
        ModuleTestParam.gTab(531) = TextBox70.Text
        ModuleTestParam.gTab(532) = TextBox71.Text
        ModuleTestParam.gTab(533) = TextBox72.Text
        ModuleTestParam.gTab(534) = TextBox73.Text
        ModuleTestParam.gTab(535) = TextBox74.Text
        ModuleTestParam.gTab(536) = TextBox75.Text
        ModuleTestParam.gTab(537) = TextBox76.Text
        ModuleTestParam.gTab(538) = TextBox77.Text
        ModuleTestParam.gTab(539) = TextBox78.Text
        ModuleTestParam.gTab(540) = TextBox79.Text
        ModuleTestParam.gTab(541) = TextBox80.Text
        ModuleTestParam.gTab(542) = TextBox81.Text
        ModuleTestParam.gTab(543) = TextBox82.Text
        ModuleTestParam.gTab(544) = TextBox83.Text
        ModuleTestParam.gTab(545) = TextBox84.Text
        ModuleTestParam.gTab(546) = TextBox85.Text
        ModuleTestParam.gTab(547) = TextBox86.Text
        ModuleTestParam.gTab(548) = TextBox87.Text
        ModuleTestParam.gTab(549) = TextBox88.Text
        ModuleTestParam.gTab(550) = TextBox89.Text
        ModuleTestParam.gTab(551) = TextBox90.Text
        ModuleTestParam.gTab(552) = TextBox91.Text
        ModuleTestParam.gTab(553) = TextBox92.Text
        ModuleTestParam.gTab(554) = TextBox93.Text
        ModuleTestParam.gTab(555) = TextBox94.Text
        ModuleTestParam.gTab(556) = TextBox95.Text
        ModuleTestParam.gTab(557) = TextBox96.Text
        ModuleTestParam.gTab(558) = TextBox97.Text
        ModuleTestParam.gTab(559) = TextBox98.Text
        ModuleTestParam.gTab(560) = TextBox99.Text
        ModuleTestParam.gTab(561) = TextBox100.Text
        ModuleTestParam.gTab(562) = TextBox101.Text
        ModuleTestParam.gTab(563) = TextBox102.Text
        ModuleTestParam.gTab(564) = TextBox103.Text
        ModuleTestParam.gTab(565) = TextBox104.Text
        ModuleTestParam.gTab(566) = TextBox105.Text
        ModuleTestParam.gTab(567) = TextBox106.Text
        ModuleTestParam.gTab(568) = TextBox107.Text
        ModuleTestParam.gTab(569) = TextBox108.Text
        ModuleTestParam.gTab(570) = TextBox109.Text

        ' TextBox110 to TextBox182 go into gTab(571) to gTab(643), the last slot of the panel.
        ModuleTestParam.gTab(571) = TextBox110.Text
        ModuleTestParam.gTab(572) = TextBox111.Text
        ModuleTestParam.gTab(573) = TextBox112.Text
        ModuleTestParam.gTab(574) = TextBox113.Text
        ModuleTestParam.gTab(575) = TextBox114.Text
        ModuleTestParam.gTab(576) = TextBox115.Text
        ModuleTestParam.gTab(577) = TextBox116.Text
        ModuleTestParam.gTab(578) = TextBox117.Text
        ModuleTestParam.gTab(579) = TextBox118.Text
        ModuleTestParam.gTab(580) = TextBox119.Text
        ModuleTestParam.gTab(581) = TextBox120.Text
        ModuleTestParam.gTab(582) = TextBox121.Text
        ModuleTestParam.gTab(583) = TextBox122.Text
        ModuleTestParam.gTab(584) = TextBox123.Text
        ModuleTestParam.gTab(585) = TextBox124.Text
        ModuleTestParam.gTab(586) = TextBox125.Text
        ModuleTestParam.gTab(587) = TextBox126.Text
        ModuleTestParam.gTab(588) = TextBox127.Text
        ModuleTestParam.gTab(589) = TextBox128.Text
        ModuleTestParam.gTab(590) = TextBox129.Text
        ModuleTestParam.gTab(591) = TextBox130.Text
        ModuleTestParam.gTab(592) = TextBox131.Text
        ModuleTestParam.gTab(593) = TextBox132.Text
        ModuleTestParam.gTab(594) = TextBox133.Text
        ModuleTestParam.gTab(595) = TextBox134.Text
        ModuleTestParam.gTab(596) = TextBox135.Text
        ModuleTestParam.gTab(597) = TextBox136.Text
        ModuleTestParam.gTab(598) = TextBox137.Text
        ModuleTestParam.gTab(599) = TextBox138.Text
        ModuleTestParam.gTab(600) = TextBox139.Text
        ModuleTestParam.gTab(601) = TextBox140.Text
        ModuleTestParam.gTab(602) = TextBox141.Text
        ModuleTestParam.gTab(603) = TextBox142.Text
        ModuleTestParam.gTab(604) = TextBox143.Text
        ModuleTestParam.gTab(605) = TextBox144.Text
        ModuleTestParam.gTab(606) = TextBox145.Text
        ModuleTestParam.gTab(607) = TextBox146.Text
        ModuleTestParam.gTab(608) = TextBox147.Text
        ModuleTestParam.gTab(609) = TextBox148.Text
        ModuleTestParam.gTab(610) = TextBox149.Text
        ModuleTestParam.gTab(611) = TextBox150.Text
        ModuleTestParam.gTab(612) = TextBox151.Text
        ModuleTestParam.gTab(613) = TextBox152.Text
        ModuleTestParam.gTab(614) = TextBox153.Text
        ModuleTestParam.gTab(615) = TextBox154.Text
        ModuleTestParam.gTab(616) = TextBox155.Text
        ModuleTestParam.gTab(617) = TextBox156.Text
        ModuleTestParam.gTab(618) = TextBox157.Text
        ModuleTestParam.gTab(619) = TextBox158.Text
        ModuleTestParam.gTab(620) = TextBox159.Text
        ModuleTestParam.gTab(621) = TextBox160.Text
        ModuleTestParam.gTab(622) = TextBox161.Text
        ModuleTestParam.gTab(623) = TextBox162.Text
        ModuleTestParam.gTab(624) = TextBox163.Text
        ModuleTestParam.gTab(625) = TextBox164.Text
        ModuleTestParam.gTab(626) = TextBox165.Text
        ModuleTestParam.gTab(627) = TextBox166.Text
        ModuleTestParam.gTab(628) = TextBox167.Text
        ModuleTestParam.gTab(629) = TextBox168.Text
        ModuleTestParam.gTab(630) = TextBox169.Text
        ModuleTestParam.gTab(631) = TextBox170.Text
        ModuleTestParam.gTab(632) = TextBox171.Text
        ModuleTestParam.gTab(633) = TextBox172.Text
        ModuleTestParam.gTab(634) = TextBox173.Text
        ModuleTestParam.gTab(635) = TextBox174.Text
        ModuleTestParam.gTab(636) = TextBox175.Text
        ModuleTestParam.gTab(637) = TextBox176.Text
        ModuleTestParam.gTab(638) = TextBox177.Text
        ModuleTestParam.gTab(639) = TextBox178.Text
        ModuleTestParam.gTab(640) = TextBox179.Text
        ModuleTestParam.gTab(641) = TextBox180.Text
        ModuleTestParam.gTab(642) = TextBox181.Text
        ModuleTestParam.gTab(643) = TextBox182.Text

    End Sub

    ''' <summary>
    ''' Records the outcome of one match and then saves everything. NoMatch counts from 1: match 1
    ''' fills row 0 of Tab64RIresults and match 5 fills row 4, so a value of 0, a negative value, or
    ''' one past the last row raises an IndexOutOfRangeException on the first assignment, before
    ''' anything is saved. The names and points come from the form-level values NomduRouge,
    ''' NomDuBlanc, NomDuVainqueur, PointsDuVainqueur and PointsDuPerdant as they stand at call
    ''' time, so they must be set before this runs. Calling again with the same NoMatch overwrites
    ''' that row.
    ''' </summary>
    Private Sub RangeDonDansTab64RIresults(ByVal NoMatch As Integer)

        ' Columns 0 and 1 hold the two competitors' names and column 2 the winner's name; every
        ' assignment uses the row NoMatch - 1, so all four cells land in the same row.
        Tab64RIresults(NoMatch - 1, 0) = NomduRouge
        Tab64RIresults(NoMatch - 1, 1) = NomDuBlanc
        Tab64RIresults(NoMatch - 1, 2) = NomDuVainqueur
        ' The score is stored as one text cell joined with &, which turns the numbers into text: a
        ' winner's 3 points and a loser's 1 give "3 / 1". The winner's points always come first,
        ' whichever of the two sides won.
        Tab64RIresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " &
            PointsDuPerdant


        'Save le tableau final en .cvs pour images sur site web

        SauveResultsDsgTab(Tab64RIresults)

        ' END Save le tableau final en .cvs pour images sur site web

        SauvePanel()
        ' The save steps run in a fixed order. The results table goes to SauveResultsDsgTab only
        ' after the new row is in it. SauvePanel then copies the boxes into gTab, and only after
        ' that is gTab written to file, so the file holds the panel's current text. Writing the
        ' file before SauvePanel would store the previous panel contents instead.
        SavegTabDnsFich()

    End Sub
    ''' <summary>
    ''' Handler for the tableau button. It saves nothing itself: the boxes keep their text while the
    ''' form is hidden, and edits reach gTab through SauvePanel, which this handler does not call.
    ''' </summary>
    Private Sub ButtonTableau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTableau.Click

        ' Hide only makes the form invisible; it does not close or dispose it, and the same instance
        ' can be shown again. Form64RI's repechage button puts the panel into gTab once it is hidden.
        Me.Hide()
    End Sub
End Class
