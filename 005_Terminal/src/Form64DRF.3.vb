' Two event handlers: a network button that acts only while OuvertPourAjout is True, and a timer
' callback that reloads from gPthFichCat and redisplays the form.
Partial Public Class Form64DRF
    Inherits System.Windows.Forms.Form

    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If OuvertPourAjout = False Then Exit Sub
        FrmTempPublic2.BoutNetW()
        ' Reruns the form's load handler with the same arguments once BoutNetW returns.
        Form64DRF_Load(sender, e)
    End Sub 'ButRéseau_Click
    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistré()
        Me.Refresh()
        Me.Show()
    End Sub
End Class
