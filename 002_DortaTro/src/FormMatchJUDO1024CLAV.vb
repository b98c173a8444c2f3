''' <summary>
''' The judo scoreboard worked from the keyboard (Options/Judo: "Scoreboard for Keyboard"), with
''' the same rules and mouse actions as FormMatchJUDO1024. Keys: Space starts/stops the bout
''' clock, G starts the golden score, Enter shows the winner, F1 opens the keys' help (FormAideW),
''' Escape closes. Red/white side:
''' 1 ippon, 2 waza-ari, 3 shido, 4 osaekomi/toketa; blue side: 7 ippon, 8 waza-ari, 9 shido,
''' 0 osaekomi/toketa; with Shift the mark is taken away.
''' </summary>
Public Class FormMatchJUDO1024CLAV
    Inherits FormMatchJUDO1024

    Friend WithEvents LabTouches As Label

    Public Sub New()
        MyBase.New()
        LabTouches = New Label
        LabTouches.Name = "LabTouches"
        LabTouches.SetBounds(8, 600, 360, 44)
        LabTouches.ForeColor = Color.White
        LabTouches.Text = "Espace : chrono   G : golden score   Entrée : vainqueur   F1 : aide" & vbCrLf &
            "1 2 3 4 : Ippon Waza-ari Shido Osaekomi   7 8 9 0 : idem   Maj : enlève"
        Me.Controls.Add(LabTouches)
        Me.Text = "Judo (clavier)"
    End Sub

    Private Sub FormMatchJUDO1024CLAV_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        e.Handled = True
        Select Case e.KeyCode
            Case Keys.Space : BasculeChronoMain()
            Case Keys.G : If LabGoldenScore.Visible Then DébuteGoldenScore()
            Case Keys.Enter : ShowVainqueur()
            Case Keys.Escape : Me.Close()
            Case Keys.F1
                Dim Aide As New FormAideW
                Aide.ShowDialog()
                Aide.Dispose()
            Case Keys.D1, Keys.NumPad1 : Marque(Rouge, "I", Not e.Shift)
            Case Keys.D2, Keys.NumPad2 : Marque(Rouge, "W", Not e.Shift)
            Case Keys.D3, Keys.NumPad3 : Marque(Rouge, "S", Not e.Shift)
            Case Keys.D4, Keys.NumPad4 : BasculeImmob(Rouge)
            Case Keys.D7, Keys.NumPad7 : Marque(Bleu, "I", Not e.Shift)
            Case Keys.D8, Keys.NumPad8 : Marque(Bleu, "W", Not e.Shift)
            Case Keys.D9, Keys.NumPad9 : Marque(Bleu, "S", Not e.Shift)
            Case Keys.D0, Keys.NumPad0 : BasculeImmob(Bleu)
            Case Else : e.Handled = False
        End Select
    End Sub

End Class
