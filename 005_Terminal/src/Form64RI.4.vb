Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form

    'déclarations pour repêchage

    Private Sub ButtonRepêchage_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ButtonRepêchage.Click
        Me.Hide()
        ' ShowDialog blocks until the repechage dialog closes, so the panel is saved only
        ' afterwards.
        frmRep.ShowDialog(Me)
        ' Mono laisse cette form désactivée quand le dialogue se termine par Hide (bouton Tableau).
        Me.Enabled = True
        Me.Show()
        ' Mono rend à l'état normal une form cachée puis remontrée : elle est remise en plein écran.
        Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        SauvePanel()
    End Sub

    Private Sub TraiteDblClic(ByVal sender As Object)
        Dim NuTer, NuTermTxt As Integer
        NuTer = ExtrNb(sender.name)
        NuTermTxt = NuTer
        ' Entries 2k-1 and 2k feed the same next-round slot 64+k; for example, 3 and 4 both go to
        ' 66.
        If NuTermTxt Mod 2 = 1 Then NuTermTxt += 1
        NuTermTxt = CInt(64 + NuTermTxt / 2)
        RenvoieCtrl(NuTermTxt, Me).Text = RenvoieCtrl(NuTer, Me).Text
    End Sub

    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistré()
        Me.Refresh()
        Me.Show()
    End Sub

End Class
