Partial Public Class Form64SRF
    Inherits Form

	'-------------------------------
	Public Sub ButtonRepêchage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRepêchage.Click
		' lance feuille de donnee du tableau d'avance 
		Me.Hide()
		' ShowDialog blocks until the repechage sheet closes, so the two lines after it run only
		' then. The bracket is hidden just before, so only one of the two windows is on screen at
		' a time.
		' Mono remontre à l'état normal une form cachée puis remontrée : le repêchage prend tout l'écran.
		frmRep.WindowState = FormWindowState.Normal : frmRep.StartPosition = FormStartPosition.Manual : frmRep.Bounds = Screen.PrimaryScreen.WorkingArea
		' Passing Me makes the bracket the owner of the repêchage sheet, even though the bracket
		' is hidden at this moment. On the line above, StartPosition is set to Manual before
		' Bounds is assigned. With any other start position, Windows Forms repositions the window
		' when it is shown, and the working-area bounds would be lost. WindowState is put back to
		' Normal first, so the sheet is not still maximized when its bounds are applied.
		frmRep.ShowDialog(Me)
		' Mono laisse cette form désactivée quand le dialogue se termine par Hide (bouton Tableau).
		Me.Enabled = True
		' The bracket comes back only once the modal sheet has closed. Showing it earlier would
		' put both windows on screen together.
		Me.Show()
		' Mono rend à l'état normal une form cachée puis remontrée : elle est remise en plein écran.
		Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
		' The panel is saved after the dialog returns, so whatever the repechage sheet did is
		' already done when saving starts. The DialogResult is not checked, so the save runs
		' however the sheet was closed.
		SauvePanel()
	End Sub		'------------------------

    ''' <summary>
    ''' Each bracket slot has its own handler, but all of them forward only sender, the TextBox that
    ''' was double-clicked. That is the only thing identifying the slot to TraiteDblClic, so one
    ''' routine serves every slot. A new slot needs a handler of this same form.
    ''' </summary>
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox1.DoubleClick
        ' The EventArgs e is dropped here, so TraiteDblClic learns nothing about the mouse, only
        ' which TextBox raised the event. The wiring comes from the Handles clause, not from the
        ' method name. That clause needs a WithEvents field with exactly the name written after
        ' Handles, so renaming TextBox1 without changing the clause stops the build.
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox2. The routine's name plays no part in the wiring. A handler named
    ''' for one slot but listing another in its Handles clause would still compile, and would simply
    ''' forward that other TextBox as sender.
    ''' </summary>
    Private Sub TextBox2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox2.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Every handler from TextBox1 to TextBox126 has this same one-line body. A change to how a
    ''' double-click is treated therefore belongs in TraiteDblClic, where it reaches every slot at
    ''' once.
    ''' </summary>
    Private Sub TextBox3_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox3.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' The sender here is the TextBox4 control itself, passed as Object. Any conversion to TextBox
    ''' is left to TraiteDblClic.
    ''' </summary>
    Private Sub TextBox4_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox4.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox5_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox5.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' If one control were listed in two Handles clauses, a single double-click would call
    ''' TraiteDblClic twice for the same slot.
    ''' </summary>
    Private Sub TextBox6_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox6.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox7_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox7.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox8_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox8.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' A TextBox placed on the form without a handler of this form raises DoubleClick with nothing
    ''' attached, so double-clicking it does nothing through this route.
    ''' </summary>
    Private Sub TextBox9_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox9.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox10_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox10.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox11_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox11.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox12_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox12.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox13_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox13.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox14_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox14.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' The handlers share no state and do not depend on each other, so the order in which they
    ''' appear in the class has no effect.
    ''' </summary>
    Private Sub TextBox15_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox15.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox16_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox16.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox17_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox17.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Removing one of these handlers disables the double-click for that slot only. Every other
    ''' slot is wired by its own Handles clause and keeps working.
    ''' </summary>
    Private Sub TextBox18_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox18.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox19_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox19.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox20_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox20.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox21_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox21.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox22_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox22.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox23_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox23.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Handles binds through the WithEvents field. If the field is later assigned a different
    ''' TextBox, the handler follows the new control and stops listening to the old one.
    ''' </summary>
    Private Sub TextBox24_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox24.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox25_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox25.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox26_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox26.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox27_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox27.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox28_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox28.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox29_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox29.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' This handler does no check of its own, so whatever TraiteDblClic does with an empty or a
    ''' filled box applies to TextBox30 unchanged.
    ''' </summary>
    Private Sub TextBox30_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox30.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox31_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox31.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox32_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox32.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' The event is raised on the UI thread, and TraiteDblClic runs inside it. While it runs the
    ''' form takes no other input, so a second double-click is handled only after the first call
    ''' returns.
    ''' </summary>
    Private Sub TextBox33_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox33.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox34_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox34.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox35_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox35.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox36_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox36.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox37_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox37.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox38_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox38.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox39_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox39.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox40_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox40.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox41_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox41.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' The handlers are Private, so they run only as event handlers for this form's controls and
    ''' cannot be called from other forms.
    ''' </summary>
    Private Sub TextBox42_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox42.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox43_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox43.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox44_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox44.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox45_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox45.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox46_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox46.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox47_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox47.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox48_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox48.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox49_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox49.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox50_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox50.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Nothing is returned. The only effect of a double-click on TextBox51 is whatever
    ''' TraiteDblClic changes.
    ''' </summary>
    Private Sub TextBox51_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox51.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox52_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox52.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox53_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox53.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox54_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox54.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox55_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox55.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox56_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox56.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' The numbering runs from TextBox1 to TextBox126 with no gaps, and each number appears once in
    ''' a Handles clause.
    ''' </summary>
    Private Sub TextBox57_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox57.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox58_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox58.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox59_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox59.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox60_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox60.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox61_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox61.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox62_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox62.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox63_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox63.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox64_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox64.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox65_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox65.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox66_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox66.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox67_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox67.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox68_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox68.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox69. Keeping the number in the method name equal to the one after
    ''' Handles is what lets a reader find a slot's handler by name.
    ''' </summary>
    Private Sub TextBox69_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox69.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox70_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox70.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox71_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox71.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox72_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox72.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox73_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox73.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox74_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox74.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox75_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox75.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox76_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox76.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox77_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox77.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' TraiteDblClic receives the control only, not a slot number. Any link between this box and a
    ''' position in the bracket has to come from the control itself.
    ''' </summary>
    Private Sub TextBox78_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox78.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox79_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox79.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox80_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox80.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox81_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox81.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox82_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox82.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox83_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox83.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox84_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox84.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox85_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox85.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox86_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox86.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox87_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox87.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox88_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox88.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox89_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox89.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox90_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox90.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox91_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox91.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox92_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox92.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' An exception thrown inside TraiteDblClic is not caught here, so it leaves this handler the
    ''' same way for every slot.
    ''' </summary>
    Private Sub TextBox93_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox93.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox94_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox94.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox95_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox95.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox96_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox96.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox97_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox97.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox98_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox98.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox99_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox99.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox100_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox100.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox101_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox101.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox102_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox102.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox103_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox103.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox104_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox104.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Same forwarding for TextBox108. A fault in the shared routine would show up on every slot,
    ''' not on one.
    ''' </summary>
    Private Sub TextBox105_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox105.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox106_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox106.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox107_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox107.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox108_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox108.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox109_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox109.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox110_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox110.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox111_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox111.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox112_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox112.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox113_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox113.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox114_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox114.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox115_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox115.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox116_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox116.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox117_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox117.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox118_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox118.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox119_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox119.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox119. Its behaviour cannot drift from the other slots, because the
    ''' body is a single forwarding call.
    ''' </summary>
    Private Sub TextBox120_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox120.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox121_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox121.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox122_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox122.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox123_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox123.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox124_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox124.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox125_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox125.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox126_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox126.DoubleClick
        ' TextBox126 is the highest-numbered slot handled here. A TextBox127 would need its own
        ' handler of this same form.
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Label n opens the sheet for match n and then stores that match's result. The label number
    ''' and the numbers given to LanceMatchNo and RangeDonDansTab64SRFresults must stay equal. All
    ''' thirty labels pass the same trailing False and zeros, so a change meant for every match has
    ''' to be repeated in each handler.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label1.Click
        ' lance feuille de donnee du Matchplay n°1 
        LanceMatchNo(1, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        ' This is placed after LanceMatchNo, so the result is stored only once the sheet call has
        ' returned. Calling it first would store the match as it stood before the sheet was
        ' opened.
        RangeDonDansTab64SRFresults(1)
    End Sub        '------------------------

    ''' <summary>
    ''' Label2 follows Label1 exactly, differing only in the number 2 in both calls.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label2.Click
        ' lance feuille de donnee du Matchplay n°2 
        LanceMatchNo(2, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        ' RangeDonDansTab64SRFresults gets 2, the same number given to LanceMatchNo just above. If
        ' the two differed, the sheet for one match would be opened and the result of another
        ' stored.
        RangeDonDansTab64SRFresults(2)
    End Sub        '------------------------

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label3.Click
        ' lance feuille de donnee du Matchplay n°3 
        LanceMatchNo(3, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(3)
    End Sub        '------------------------

    ''' <summary>
    ''' Both Me arguments are this bracket form. Every label handler passes it in both positions,
    ''' along with the same Tab64SRFAvanceText.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label4.Click
        ' lance feuille de donnee du Matchplay n°4 
        LanceMatchNo(4, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(4)
    End Sub        '------------------------

    ''' <summary>
    ''' Labels react to a single Click, whereas the text boxes above react only to DoubleClick. So
    ''' one click on a label already opens a match sheet.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label5.Click
        ' lance feuille de donnee du Matchplay n°5 
        LanceMatchNo(5, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(5)
    End Sub        '------------------------

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label6.Click
        ' lance feuille de donnee du Matchplay n°6 
        LanceMatchNo(6, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(6)
    End Sub        '------------------------

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label7.Click
        ' lance feuille de donnee du Matchplay n°7 
        LanceMatchNo(7, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(7)
    End Sub        '------------------------

    Private Sub Label8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label8.Click
        ' lance feuille de donnee du Matchplay n°8 
        LanceMatchNo(8, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        ' Worked case: clicking Label8 runs LanceMatchNo(8, ...) and, once that returns,
        ' RangeDonDansTab64SRFresults(8). A pasted handler left at 7 in either call would open or
        ' store match 7 instead.
        RangeDonDansTab64SRFresults(8)
    End Sub        '------------------------

    Private Sub Label9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label9.Click
        ' lance feuille de donnee du Matchplay n°9 
        LanceMatchNo(9, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(9)
    End Sub        '------------------------

    ''' <summary>
    ''' The label number appears in three places in each handler: the Handles clause, LanceMatchNo
    ''' and RangeDonDansTab64SRFresults. All three must agree.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label10.Click
        ' lance feuille de donnee du Matchplay n°10 
        LanceMatchNo(10, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(10)
    End Sub        '------------------------

    Private Sub Label11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label11.Click
        ' lance feuille de donnee du Matchplay n°11 
        LanceMatchNo(11, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(11)
    End Sub        '------------------------

    Private Sub Label12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label12.Click
        ' lance feuille de donnee du Matchplay n°12 
        LanceMatchNo(12, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(12)
    End Sub        '------------------------

    ''' <summary>
    ''' No SauvePanel call follows here, unlike ButtonRepêchage_Click. Saving the panel is not part
    ''' of what this handler does.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label13.Click
        ' lance feuille de donnee du Matchplay n°13 
        LanceMatchNo(13, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(13)
    End Sub        '------------------------

    Private Sub Label14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label14.Click
        ' lance feuille de donnee du Matchplay n°14 
        LanceMatchNo(14, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(14)
    End Sub        '------------------------

    Private Sub Label15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label15.Click
        ' lance feuille de donnee du Matchplay n°15 
        LanceMatchNo(15, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(15)
    End Sub        '------------------------

    ''' <summary>
    ''' Nothing returned by LanceMatchNo is read. The only step after it is storing match 16 with
    ''' RangeDonDansTab64SRFresults.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label16.Click
        ' lance feuille de donnee du Matchplay n°16 
        LanceMatchNo(16, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(16)
    End Sub        '------------------------

    Private Sub Label17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label17.Click
        ' lance feuille de donnee du Matchplay n°17 
        LanceMatchNo(17, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(17)
    End Sub        '------------------------

    Private Sub Label18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label18.Click
        ' lance feuille de donnee du Matchplay n°18 
        LanceMatchNo(18, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(18)
    End Sub        '------------------------

    Private Sub Label19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label19.Click
        ' lance feuille de donnee du Matchplay n°19 
        LanceMatchNo(19, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(19)
    End Sub        '------------------------

    ''' <summary>
    ''' If LanceMatchNo throws, RangeDonDansTab64SRFresults(20) is skipped, since nothing in this
    ''' handler catches the exception.
    ''' </summary>
    Private Sub Label20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label20.Click
        ' lance feuille de donnee du Matchplay n°20 
        LanceMatchNo(20, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(20)
    End Sub        '------------------------

    Private Sub Label21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label21.Click
        ' lance feuille de donnee du Matchplay n°21 
        LanceMatchNo(21, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(21)
    End Sub        '------------------------

    Private Sub Label22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label22.Click
        ' lance feuille de donnee du Matchplay n°22 
        LanceMatchNo(22, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(22)
    End Sub        '------------------------

    ''' <summary>
    ''' Same two calls for match 23. Clicking the label again simply repeats both steps for the same
    ''' match number.
    ''' </summary>
    Private Sub Label23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label23.Click
        ' lance feuille de donnee du Matchplay n°23 
        LanceMatchNo(23, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(23)
    End Sub        '------------------------

    Private Sub Label24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label24.Click
        ' lance feuille de donnee du Matchplay n°24 
        LanceMatchNo(24, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(24)
    End Sub        '------------------------

    ''' <summary>
    ''' The False and the five zeros are literal constants in each of the thirty label handlers.
    ''' None of them is taken from the form's state.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label25.Click
        ' lance feuille de donnee du Matchplay n°25 
        LanceMatchNo(25, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(25)
    End Sub        '------------------------

    Private Sub Label26_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label26.Click
        ' lance feuille de donnee du Matchplay n°26 
        LanceMatchNo(26, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(26)
    End Sub        '------------------------

    Private Sub Label27_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label27.Click
        ' lance feuille de donnee du Matchplay n°27 
        LanceMatchNo(27, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(27)
    End Sub        '------------------------

    ''' <summary>
    ''' Same pattern for match 28. Changing one of the constant arguments here would make this match
    ''' behave differently from the other twenty-nine.
    ''' </summary>
    Private Sub Label28_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label28.Click
        ' lance feuille de donnee du Matchplay n°28 
        LanceMatchNo(28, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(28)
    End Sub        '------------------------

    Private Sub Label29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label29.Click
        ' lance feuille de donnee du Matchplay n°29 
        LanceMatchNo(29, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(29)
    End Sub        '------------------------

    ''' <summary>
    ''' Label30 is the last label wired to a match. A thirty-first label would need its own handler
    ''' with 31 in both calls.
    ''' </summary>
    Private Sub Label30_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label30.Click
        ' lance feuille de donnee du Matchplay n°30 
        LanceMatchNo(30, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        ' As with every label, the 30 here must equal the first argument given to LanceMatchNo
        ' just above.
        RangeDonDansTab64SRFresults(30)
    End Sub        '------------------------

End Class
