Partial Public Class Form64SRF
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Le Tick de Timer1 (toutes les 10 s, posé au chargement) : suit le fichier de la catégorie,
    ''' relu dans gTab puis réaffiché, comme Form64DRF.
    ''' </summary>
    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistré()
        Me.Refresh()
        Me.Show()
    End Sub
End Class
