Partial Public Class Form64DRF
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Two-dimensional Integer table that is handed, unchanged in identity, to LanceMatchNo on
    ''' every label click. Protected, so derived forms reach the same table. Its size is not set in
    ''' this file.
    ''' </summary>
    Protected Tab64DRFAvanceText(,) As Integer
    ''' <summary>
    ''' The repechage screen. One instance serves both the repechage button, which shows it, and
    ''' every LanceMatchNo call, which receives it. Replacing this field between calls would make
    ''' the two work with different screens.
    ''' </summary>
    Private frmRep As Form64DRFrep

    ''' <summary>
    ''' Opens the repechage screen in place of this one, then saves the panel. The steps must stay
    ''' in this order. Calling SauvePanel before ShowDialog would save before the repechage screen
    ''' is finished with.
    ''' </summary>
    Private Sub ButtonRepêchage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRepêchage.Click

        ' This form is hidden first so that only the repechage screen is on view while it is open.
        ' Passing Me to ShowDialog still makes this form its owner.
        Me.Hide()
        ' ShowDialog blocks until the repechage screen closes, so the two lines below run only
        ' after it has closed. A form shown with ShowDialog is not disposed when it closes, so the
        ' same frmRep instance can be shown again on a later click.
        ' Mono remontre à l'état normal une form cachée puis remontrée : le repêchage prend tout l'écran.
        frmRep.WindowState = FormWindowState.Normal : frmRep.StartPosition = FormStartPosition.Manual : frmRep.Bounds = Screen.PrimaryScreen.WorkingArea
        ' ShowDialog returns a DialogResult, and that result is discarded here. Whichever way the
        ' repechage screen is closed, the restore and the save below follow in the same way.
        ' ShowDialog raises InvalidOperationException if frmRep is already visible, so frmRep must
        ' be hidden or closed when this line runs.
        frmRep.ShowDialog(Me)
        ' Mono laisse cette form désactivée quand le dialogue se termine par Hide (bouton Tableau).
        Me.Enabled = True
        ' Enabled is set back to True before Show, so the form reappears able to take input. The
        ' next line sets Normal before Maximized, so the last assignment is always a change from
        ' Normal to Maximized, whatever state the form reported on return.
        Me.Show()
        ' Mono rend à l'état normal une form cachée puis remontrée : elle est remise en plein écran.
        Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        ' The save runs only once the modal screen has returned and this form is visible again. It
        ' never runs while the repechage screen is open.
        SauvePanel()

    End Sub

    ''' <summary>
    ''' Every box's double-click ends in TraiteDblClic with the box itself as sender. The shared
    ''' routine tells the boxes apart from sender alone, and the handler adds nothing per box. A
    ''' change in TraiteDblClic therefore affects all boxes at once. The Handles clause is what ties
    ''' this method to the box's DoubleClick event.
    ''' </summary>
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick
        ' Only sender is forwarded and e is dropped, so TraiteDblClic works from the box and this
        ' form's own fields alone. sender is passed on unchanged, still typed as Object.
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Identical to the TextBox1 handler. Only the box named in Handles differs, and the routine
    ''' receives this box through sender.
    ''' </summary>
    Private Sub TextBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.DoubleClick
        ' The Handles clause needs TextBox2 to be a WithEvents field of this class. If the box is
        ' renamed, this clause must be renamed with it, or the compiler rejects it.
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Every box from TextBox1 to TextBox126 has a handler of this same shape in this class, and
    ''' each names a single box. No number in that range is missing or repeated, so each box's
    ''' double-click reaches TraiteDblClic once.
    ''' </summary>
    Private Sub TextBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.DoubleClick
        ' One method could list several boxes in its Handles clause, separated by commas, and
        ' behave the same, because sender already tells the boxes apart.
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.DoubleClick
        ' Each box appears in exactly one Handles clause here. If two methods named the same box,
        ' each double-click on it would call TraiteDblClic twice.
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.DoubleClick
        ' The call is synchronous on the UI thread. The handler ends only once TraiteDblClic has
        ' returned, and nothing here catches an exception it raises.
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox9_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox10_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.DoubleClick
        ' The handler does nothing before or after the call and changes no field of this form. Any
        ' effect of the double-click comes from TraiteDblClic.
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox12_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox13_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox14_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.DoubleClick
        ' These handlers are Private, unlike the Protected table above. A derived form can neither
        ' call nor override them; the behaviour reaches it only through the box's own event.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox15_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox16_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox17_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox18_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox19_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox20_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.DoubleClick
        ' The parameters keep the Object and EventArgs shape of the EventHandler delegate behind
        ' DoubleClick, which is what lets Handles bind this method to that event.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox21_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox22_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox23_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox24_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox25_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox26_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox27_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.DoubleClick
        ' TraiteDblClic is the one place where a double-click's behaviour is defined. Editing a
        ' single handler instead would make that box act differently from all the others.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox28_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox29_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox30_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox31_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox32_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox33_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox34_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox35_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox36_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox37_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox38_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox38.DoubleClick
        ' sender is the box that raised the event. TraiteDblClic can therefore reach that box
        ' directly through it, with no lookup by name.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox39_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox40_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox40.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox41_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox41.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox42_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox43_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox44_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox45_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox45.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox46_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox46.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox47_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox47.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox48_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox48.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox49_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox49.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox50_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox50.DoubleClick
        ' Handles binds to the field TextBox50, not to where the box sits. Moving the box to
        ' another container on the form leaves this handler wired.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox51_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox51.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox52_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox52.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox53_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox53.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox54_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox54.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox55_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox55.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox56_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox56.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox57_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox58_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox58.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox59_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox59.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox60_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox60.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox61_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox61.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox62_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox62.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox63_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox63.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox64_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox64.DoubleClick
        ' A disabled box raises no DoubleClick event, so this handler does not run for it while it
        ' is disabled.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox65_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox65.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox66_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox66.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox67_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox67.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox68_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox68.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox69_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox69.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox70_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox70.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox71_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox71.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox72_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox72.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox73_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox73.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox74_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox74.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox75_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox75.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox76_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox76.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox77_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox77.DoubleClick
        ' If the field TextBox77 is given a new control object at run time, WithEvents unhooks
        ' this handler from the old object and hooks it to the new one.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox78_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox78.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox79_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox79.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox80_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox80.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox81_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox81.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox82_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox82.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox83_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox83.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox84_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox84.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox85_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox85.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox86_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox86.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox87_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox87.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox88_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox88.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox89_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox89.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox90_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox90.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox91_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox91.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox92_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox92.DoubleClick
        ' Handles does the wiring whenever the WithEvents field is assigned, so none of these
        ' boxes needs an AddHandler call for its double-click.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox93_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox93.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox94_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox94.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox95_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox95.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox96_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox96.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox97_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox97.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox98_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox98.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox99_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox99.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox100_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox100.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox101_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox101.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox102_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox102.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox103_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox103.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox104_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox104.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox105_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox105.DoubleClick
        ' A double-click in a TextBox also selects a word of its text. The box TraiteDblClic
        ' receives may therefore already have a changed selection.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox106_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox106.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox107_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox107.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox108_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox108.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox109_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox109.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox110_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox110.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox111_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox111.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox112_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox112.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox113_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox113.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox114_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox114.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox115_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox115.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox116_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox116.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox117_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox117.DoubleClick
        ' The handlers differ only in their method name and their Handles target. The method name
        ' plays no part in the wiring, so renaming a method leaves its binding intact.
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox118_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox118.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox119_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox119.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox120_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox120.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox121_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox121.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox122_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox122.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox123_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox123.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox124_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox124.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox125_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox125.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox126_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox126.DoubleClick
        ' TextBox126 is the highest box number given a handler in this class. It closes the run
        ' that starts at TextBox1.
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Label N starts match N. Labels 1 to 30 appear here, and each one passes its own number to
    ''' both calls below. The trailing False and the five zeros are the same in every label handler;
    ''' only the match number changes from one label to the next.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' The array goes in as the same object this form holds, not as a copy of its cells. Any
        ' cell LanceMatchNo changes is therefore seen in Tab64DRFAvanceText once the call returns.
        ' frmRep is passed as the same instance that the repechage button shows.
        LanceMatchNo(1, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        ' This call comes after LanceMatchNo has returned, so the result is stored only once the
        ' match step is over. Its number must equal the one given to LanceMatchNo. A mismatch
        ' would file one match's result under another match's number.
        RangeDonDansTab64DRFresults(1)
    End Sub
    ''' <summary>
    ''' Labels react to a single Click, while the boxes above react only to DoubleClick. One click
    ''' on a label therefore runs the whole match step.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Same pattern as label 1, with match number 2 in both calls. When adding or changing a
        ' label handler, keep the two numbers equal and keep LanceMatchNo first.
        LanceMatchNo(2, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        ' Nothing in this handler catches an exception from LanceMatchNo. If that call throws,
        ' this line is skipped and nothing is stored for match 2.
        RangeDonDansTab64DRFresults(2)
    End Sub
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' In the label 3 call, the arguments are 3, then this form, then frmRep and
        ' Tab64DRFAvanceText from this form's fields, then False and five zeros. Only the 3
        ' differs from the label 2 call.
        LanceMatchNo(3, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        ' The 3 here matches the 3 given to LanceMatchNo above, so match 3's step and its stored
        ' result line up.
        RangeDonDansTab64DRFresults(3)
    End Sub
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Me passes this form object itself, the same form that the repechage button hides and
        ' then shows again.
        LanceMatchNo(4, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(4)
    End Sub
    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' This handler neither hides this form nor calls SauvePanel. In this file, SauvePanel is
        ' called only from the repechage button, after its dialog has returned.
        LanceMatchNo(5, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(5)
    End Sub
    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click
        LanceMatchNo(6, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(6)
    End Sub
    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' A click on Label7 runs LanceMatchNo(7, ...) and then, once that call has returned,
        ' RangeDonDansTab64DRFresults(7). A click on Label17 runs the same pair with 17.
        LanceMatchNo(7, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(7)
    End Sub
    Private Sub Label8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.Click
        LanceMatchNo(8, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(8)
    End Sub
    Private Sub Label9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.Click
        ' Unlike the repechage button, this handler does not hide this form before calling
        ' LanceMatchNo for match 9.
        LanceMatchNo(9, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(9)
    End Sub
    Private Sub Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.Click
        ' The match number is a literal in each handler and is not read from the label's text or
        ' name. Renaming or retitling the label does not change which match it starts.
        LanceMatchNo(10, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(10)
    End Sub
    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.Click
        LanceMatchNo(11, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(11)
    End Sub
    Private Sub Label12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.Click
        ' The label numbers run from 1 to 30 with no gap and no repeat, so each of matches 1 to 30
        ' is reached from exactly one label in this class.
        LanceMatchNo(12, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(12)
    End Sub
    Private Sub Label13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' Tab64DRFAvanceText and frmRep are read from their fields at each click. If either field
        ' is given a new object before a click, that click passes the new one.
        LanceMatchNo(13, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(13)
    End Sub
    Private Sub Label14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.Click
        LanceMatchNo(14, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(14)
    End Sub
    Private Sub Label15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.Click
        LanceMatchNo(15, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(15)
    End Sub
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.Click
        ' No range check is made on the match number here. The literal is handed on as it stands
        ' to both calls.
        LanceMatchNo(16, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(16)
    End Sub
    Private Sub Label17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.Click
        LanceMatchNo(17, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(17)
    End Sub
    Private Sub Label18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.Click
        LanceMatchNo(18, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(18)
    End Sub
    Private Sub Label19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.Click
        LanceMatchNo(19, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(19)
    End Sub
    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click
        ' If two label handlers carried the same number, one match would be started from two
        ' labels and another match would have none. When copying a handler, change both literals
        ' to the new label's number.
        LanceMatchNo(20, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(20)
    End Sub
    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click
        LanceMatchNo(21, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(21)
    End Sub
    Private Sub Label22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.Click
        LanceMatchNo(22, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(22)
    End Sub
    Private Sub Label23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label23.Click
        LanceMatchNo(23, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(23)
    End Sub
    Private Sub Label24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label24.Click
        LanceMatchNo(24, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(24)
    End Sub
    Private Sub Label25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.Click
        ' False and the five zeros are positional arguments. Keep them in the same places as in
        ' the other label handlers, since LanceMatchNo reads them by position.
        LanceMatchNo(25, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(25)
    End Sub
    Private Sub Label26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label26.Click
        LanceMatchNo(26, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(26)
    End Sub
    Private Sub Label27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label27.Click
        LanceMatchNo(27, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(27)
    End Sub
    Private Sub Label28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label28.Click
        LanceMatchNo(28, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(28)
    End Sub
    Private Sub Label29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label29.Click
        LanceMatchNo(29, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        RangeDonDansTab64DRFresults(29)
    End Sub
    Private Sub Label30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label30.Click
        ' Label30 carries the highest match number handled in this class.
        LanceMatchNo(30, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)

        ' As in every label handler, the result is stored under the same number, 30, that
        ' LanceMatchNo has just handled.
        RangeDonDansTab64DRFresults(30)
    End Sub
End Class
