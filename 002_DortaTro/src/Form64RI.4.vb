' Keeps this sheet's text boxes in step with the shared string table gTab, and hosts the sheet's
' printing, network refresh, magnifier and keyboard commands. SauvePanel copies every box into a
' fixed range of gTab. The FormClosed handler runs that copy, then frmRep's own SauvePanel, then
' SavegTabDnsFich, and finally disposes frmRep, so gTab holds both forms' text before
' SavegTabDnsFich is called. A mouse down on LabRGC copies the results table that gTab(5) selects
' into TabTemp, and a left click then passes control to the print routines. The network button and
' Alt+F both refresh the sheet by calling Form64RI_Load directly, and Esc closes the sheet, which
' starts the save chain.
Option Strict Off
Option Explicit On
Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box is declared WithEvents so that handlers can bind to it with Handles. The number in
    ''' a box's name fixes its gTab slot through SauvePanel, which stores TextBoxN at gTab(N + 265).
    ''' So TextBox101 lands in gTab(366) and TextBox97 in gTab(362), and renumbering a box moves its
    ''' data to another slot.
    ''' </summary>
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox

#Region "Sauve Tab dans gTab"
    ''' <summary>
    ''' Copies the Text of TextBox1 through TextBox198, one to one, into gTab(266) through
    ''' gTab(463), a block of 198 entries at a fixed offset of 265. It only writes to gTab and never
    ''' reads it, and entries below 266 or above 463 are left untouched. An empty box stores an
    ''' empty string, which overwrites whatever that slot held before.
    ''' </summary>
    Private Sub SauvePanel()
        ' Worked offset: TextBox1 maps to 1 + 265 = 266, and the last line maps TextBox198 to 198
        ' + 265 = 463. Any box added to the sequence has to keep this offset or every later slot
        ' shifts.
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
        gTab(461) = TextBox196.Text
        gTab(462) = TextBox197.Text
        gTab(463) = TextBox198.Text
    End Sub

    ''' <summary>
    ''' Runs once the form has closed, whether by Esc, the window button or a Close call elsewhere.
    ''' It gathers the current text of this sheet and of frmRep into gTab, then calls
    ''' SavegTabDnsFich, then releases frmRep.
    ''' </summary>
    Private Sub Form64RI_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This sheet's boxes go into gTab first, filling entries 266 to 463.
        SauvePanel()

        ' frmRep is read while it is still alive; if this ran after its Dispose, it would read the
        ' controls of a disposed form.
        frmRep.SauvePanel()
        ' Called only after both SauvePanel calls, so it runs with gTab already holding the text
        ' of both forms.
        SavegTabDnsFich()
        ' Disposal comes last because the two calls above still need frmRep and its controls.
        frmRep.Dispose()
    End Sub
#End Region

    ''' <summary>
    ''' Mouse down on the LabRGC label drives printing, and gTab(5) selects which results table is
    ''' copied and which print routine runs. A value of "1" takes the Tab64RIresults path, and "3"
    ''' or "4" takes the Tab32RIresults path. Any other value does nothing, and since the two tests
    ''' cannot both be true, at most one path runs per click.
    ''' </summary>
    Private Sub LabRGC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabRGC.MouseDown
        Dim i, j, iMax, jMax As Integer

        ' The copy below is made for any mouse button; only the left button goes on to print.
        If gTab(5) = "1" Then
            ' UBound with dimension 1 and then 2 gives the upper bounds of the two-dimensional
            ' table, so TabTemp is redimensioned to exactly the same shape. For example, a table
            ' with bounds (63, 4) gives a TabTemp of 64 × 5 = 320 elements.
            iMax = UBound(Tab64RIresults, 1)
            jMax = UBound(Tab64RIresults, 2)
            ' ReDim without Preserve discards whatever TabTemp held from an earlier click, so each
            ' click starts from a fresh copy.
            ReDim TabTemp(iMax, jMax)

            ' Copies element by element, so TabTemp keeps the values as they were before ImprR
            ' runs.
            For i = 0 To iMax
                For j = 0 To jMax
                    TabTemp(i, j) = Tab64RIresults(i, j)
                Next
            Next

            Select Case e.Button

                Case System.Windows.Forms.MouseButtons.Left
                    ' Prints using this form, frmRep, Tab64RIAvanceText and
                    ' frmRep.Tab64RIrepAvanceText. It runs before RestorePanel, which is why the
                    ' copy had to be taken first.
                    ImprR(Me, Tab64RIAvanceText, frmRep, frmRep.Tab64RIrepAvanceText)
                    ' Receives the pre-print copy in TabTemp alongside the current Tab64RIresults
                    ' and the same two text tables used for printing, so it has the values from
                    ' before ImprR as well as the current ones.
                    RestorePanel(Me, Tab64RIAvanceText, TabTemp, Tab64RIresults, frmRep, frmRep.Tab64RIrepAvanceText)
            End Select
        End If

        ' Repeats the copy pattern on Tab32RIresults, but printing goes through ImprRjujitsu and
        ' no RestorePanel call follows.
        If gTab(5) = "3" Or gTab(5) = "4" Then 'jujitsu

            iMax = UBound(Tab32RIresults, 1)
            jMax = UBound(Tab32RIresults, 2)
            ReDim TabTemp(iMax, jMax)

            For i = 0 To iMax
                For j = 0 To jMax
                    TabTemp(i, j) = Tab32RIresults(i, j)
                Next
            Next
            ' As in the first path, only the left button prints; any other button just refreshes
            ' TabTemp.
            Select Case e.Button
                Case System.Windows.Forms.MouseButtons.Left
                    ' Is passed the same Tab64RIAvanceText and frmRep.Tab64RIrepAvanceText
                    ' arguments as ImprR in the "1" path; TabTemp is not among its arguments.
                    ImprRjujitsu(Me, Tab64RIAvanceText, frmRep, frmRep.Tab64RIrepAvanceText)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless OuvertEnRéseau is set; otherwise it calls FrmTempPublic2.BoutNetW and
    ''' then reloads the sheet.
    ''' </summary>
    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        If Not OuvertEnRéseau Then
            Exit Sub
        End If
        FrmTempPublic2.BoutNetW()
        ' Calls the Load handler directly with this click's sender and arguments, re-running the
        ' same setup that ran when the form first opened, after BoutNetW has finished.
        Form64RI_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Contains two independent Select blocks: the first reacts to the key alone, and the second to
    ''' the key combined with the modifier state. Both are evaluated on every key release, so one
    ''' release can trigger a case in each.
    ''' </summary>
    Private Sub Form64RI_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            ' Esc closes the sheet, as on the other sheets.
            Case Keys.Escape
                ' Closing raises FormClosed, which saves both forms into gTab and calls
                ' SavegTabDnsFich.
                Close()
            Case Keys.F9
                ' F9 toggles the magnifier. If there is no instance or the old one is disposed, a
                ' new one is created and shown; otherwise the existing one is closed.
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    ' ShowDialog is modal, so this handler waits here until the magnifier is
                    ' closed. The Dispose and reset below run only afterwards, leaving frmloupe as
                    ' Nothing once the dialog is gone.
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                    frmloupe = Nothing
                Else
                    ' Reached only when frmloupe still refers to an instance that is not disposed.
                    ' It is closed, disposed and cleared, so the next F9 creates a new one.
                    frmloupe.Close()
                    frmloupe.Dispose()
                    frmloupe = Nothing
                End If
        End Select
        ' Control.ModifierKeys is read when the key is released and compared for equality, so only
        ' Alt on its own matches. Alt combined with Ctrl or Shift gives a different value and
        ' matches neither case.
        Select Case Control.ModifierKeys
            Case Keys.Alt
                Select Case e.KeyCode
                    Case Keys.F
                        ' Alt+F calls FusionAvecgPthFichCat and then reloads the sheet through the
                        ' Load handler, as the network button does.
                        FusionAvecgPthFichCat()
                        Form64RI_Load(sender, e)
                    Case Keys.E
                        ' Alt+E calls CopieVers with no reload afterwards.
                        CopieVers()
                End Select
        End Select
    End Sub
End Class
