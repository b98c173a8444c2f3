' Every ten seconds, while the form is visible, this reloads data from the file path in
' gPthFichCat and redraws the panel of records. Load attaches MyTimerEvent to Timer1's Tick and
' starts the timer. Each tick first passes gPthFichCat to MetFichDansgTab, then calls
' AffichePanelEnregistrésTABINT128B, then repaints the form.
Partial Public Class FormTABINT128B
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonTABPRINCIPAL As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so MyTimerEvent can touch controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Terminal's follow-the-file timer starts with the form; the rest of the Load stands in
    ''' DortaTro's FormTABINT128B.Panel.vb, linked.
    ''' </summary>
    Private Sub FormTABINT128B_LoadSuivi(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Me.Timer1.Tick, AddressOf Me.MyTimerEvent
        ' The interval is in milliseconds, so 10000 gives one tick every 10 seconds.
        Me.Timer1.Interval = 10000
        Me.Timer1.Start()
    End Sub

    ''' <summary>
    ''' The signature matches EventHandler, which AddHandler needs for Tick.
    ''' </summary>
    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' Caché (FormTABINT128 le charge puis le cache), il ne se remontre pas de lui-même.
        If Not Me.Visible Then Exit Sub
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistrésTABINT128B()
        ' Refresh repaints the form at once rather than waiting for the next paint message.
        Refresh()
        Show()
    End Sub


End Class
