' Copies an entry into its paired slot on double-click, hands the screen to the repechage form and
' back, and reloads the shown state when MyTimerEvent runs. The repechage button hides this form
' and shows frmRep modally over the primary working area. Once control returns, both forms save
' their panels. Double-clicks on TextBox1 to TextBox126 all go to TraiteDblClic, which picks the
' target box from the number ExtrNb takes from the sender's name. MyTimerEvent reads gPthFichCat
' into gTab before redrawing, so the panel shows freshly read data.
Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form

    'déclarations pour repêchage

    Private Sub ButtonRepêchage_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ButtonRepêchage.Click
        ' This form is hidden first so that only the modal repechage window is visible while it
        ' runs.
        Me.Hide()
        ' Mono remontre à l'état normal une form cachée puis remontrée : le repêchage prend tout l'écran.
        frmRep.WindowState = FormWindowState.Normal : frmRep.StartPosition = FormStartPosition.Manual : frmRep.Bounds = Screen.PrimaryScreen.WorkingArea
        ' ShowDialog blocks here until frmRep closes or hides, and passing Me makes this form its
        ' owner.
        frmRep.ShowDialog(Me)
        ' Shown again, the repechage window runs its Load under Mono, which restores its panel from gTab.
        frmRep.SauvePanel()
        ' Mono laisse cette form désactivée quand le dialogue se termine par Hide (bouton Tableau).
        Me.Enabled = True
        Me.Show()
        ' Mono rend à l'état normal une form cachée puis remontrée : elle est remise en plein écran.
        Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        ' The repechage panel is saved before this form's own panel, and both saves happen only
        ' after the dialog has returned.
        SauvePanel()
    End Sub

    Private Sub TraiteDblClic(ByVal sender As Object)
        Dim NuTer, NuTermTxt As Integer
        NuTer = ExtrNb(sender.name)
        NuTermTxt = NuTer
        ' An odd number is raised to the next even one, so boxes 2k-1 and 2k share the single
        ' target 64+k.
        If NuTermTxt Mod 2 = 1 Then NuTermTxt += 1
        ' After the rounding step the division is exact, so CInt never has to round. For example,
        ' TextBox5 becomes 6 and maps to 64+3 = 67, TextBox6 also maps to 67, and TextBox65 maps
        ' to 97.
        NuTermTxt = CInt(64 + NuTermTxt / 2)
        ' The double-clicked box keeps its text, and whatever the target box held before is
        ' overwritten.
        RenvoieCtrl(NuTermTxt, Me).Text = RenvoieCtrl(NuTer, Me).Text
    End Sub

    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, _
    TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, TextBox26.DoubleClick, TextBox27.DoubleClick, TextBox28.DoubleClick, _
    TextBox29.DoubleClick, TextBox30.DoubleClick, TextBox31.DoubleClick, TextBox32.DoubleClick, TextBox33.DoubleClick, TextBox34.DoubleClick, TextBox35.DoubleClick, TextBox36.DoubleClick, TextBox37.DoubleClick, TextBox38.DoubleClick, TextBox39.DoubleClick, TextBox40.DoubleClick, TextBox41.DoubleClick, TextBox42.DoubleClick, _
    TextBox43.DoubleClick, TextBox44.DoubleClick, TextBox45.DoubleClick, TextBox46.DoubleClick, TextBox47.DoubleClick, TextBox48.DoubleClick, TextBox49.DoubleClick, TextBox50.DoubleClick, TextBox51.DoubleClick, TextBox52.DoubleClick, TextBox53.DoubleClick, TextBox54.DoubleClick, TextBox55.DoubleClick, TextBox56.DoubleClick, _
    TextBox57.DoubleClick, TextBox58.DoubleClick, TextBox59.DoubleClick, TextBox60.DoubleClick, TextBox61.DoubleClick, TextBox62.DoubleClick, TextBox63.DoubleClick, TextBox64.DoubleClick, TextBox65.DoubleClick, TextBox66.DoubleClick, TextBox67.DoubleClick, TextBox68.DoubleClick, TextBox69.DoubleClick, TextBox70.DoubleClick, _
    TextBox71.DoubleClick, TextBox72.DoubleClick, TextBox73.DoubleClick, TextBox74.DoubleClick, TextBox75.DoubleClick, TextBox76.DoubleClick, TextBox77.DoubleClick, TextBox78.DoubleClick, TextBox79.DoubleClick, TextBox80.DoubleClick, TextBox81.DoubleClick, TextBox82.DoubleClick, TextBox83.DoubleClick, TextBox84.DoubleClick, _
    TextBox85.DoubleClick, TextBox86.DoubleClick, TextBox87.DoubleClick, TextBox88.DoubleClick, TextBox89.DoubleClick, TextBox90.DoubleClick, TextBox91.DoubleClick, TextBox92.DoubleClick, TextBox93.DoubleClick, TextBox94.DoubleClick, TextBox95.DoubleClick, TextBox96.DoubleClick, TextBox97.DoubleClick, TextBox98.DoubleClick, _
    TextBox99.DoubleClick, TextBox100.DoubleClick, TextBox101.DoubleClick, TextBox102.DoubleClick, TextBox103.DoubleClick, TextBox104.DoubleClick, TextBox105.DoubleClick, TextBox106.DoubleClick, TextBox107.DoubleClick, TextBox108.DoubleClick, TextBox109.DoubleClick, TextBox110.DoubleClick, TextBox111.DoubleClick, TextBox112.DoubleClick, _
    TextBox113.DoubleClick, TextBox114.DoubleClick, TextBox115.DoubleClick, TextBox116.DoubleClick, TextBox117.DoubleClick, TextBox118.DoubleClick, TextBox119.DoubleClick, TextBox120.DoubleClick, TextBox121.DoubleClick, TextBox122.DoubleClick, TextBox123.DoubleClick, TextBox124.DoubleClick, TextBox125.DoubleClick, TextBox126.DoubleClick
        ' All 126 boxes share this handler, and the sender tells TraiteDblClic which box was
        ' double-clicked.
        TraiteDblClic(sender)
    End Sub

    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' The file is loaded into gTab before AffichePanelEnregistré runs, so the panel is drawn
        ' from the data just read, and Show makes the form visible again if it was hidden.
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistré()
        Me.Refresh()
        Me.Show()
    End Sub

End Class
