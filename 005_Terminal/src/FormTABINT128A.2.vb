Partial Public Class FormTABINT128A
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents TextBox278 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonTABPRINCIPAL As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Terminal's follow-the-file timer starts with the form; the rest of the Load stands in
    ''' DortaTro's FormTABINT128A.Panel.vb, linked.
    ''' </summary>
    Private Sub FormTABINT128A_LoadSuivi(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Timer1.Tick, AddressOf MyTimerEvent
        Timer1.Interval = 10000
        Timer1.Start()
    End Sub


    ''' <summary>
    ''' Each tick, while the form is shown, reloads gTab from the file, replacing unsaved panel
    ''' edits; hidden (FormTABINT128 loads it, then hides it), it stays hidden.
    ''' </summary>
    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        If Not Me.Visible Then Exit Sub
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistrésTABINT128A()
        Me.Refresh()
        Me.Show()

    End Sub


End Class
