Partial Public Class FormTABINT128B
    ''' <summary>
    ''' A bout label runs its bout (the number in the label's name, row NoMatch - 1 of
    ''' TABINT128AvanceText) as FormTABINT128.Lab1_Click does, then writes its results row. Bouts 121
    ''' to 124 end the half and feed FormTABINT128, the owner that shows it: the winner goes to its
    ''' box 9 to 12 (semi-finals 127 and 128), the loser to its repechage box named in column 7 of
    ''' the row (16 to 19, bouts 125 and 126).
    ''' </summary>
    Private Sub Lab33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab33.Click, Lab34.Click, Lab35.Click, Lab36.Click, Lab37.Click, Lab38.Click, Lab39.Click, Lab40.Click, Lab41.Click, Lab42.Click, Lab43.Click, Lab44.Click, Lab45.Click, Lab46.Click, Lab47.Click, Lab48.Click, Lab49.Click, Lab50.Click, Lab51.Click, Lab52.Click, Lab53.Click, Lab54.Click, Lab55.Click, Lab56.Click, Lab57.Click, Lab58.Click, Lab59.Click, Lab60.Click, Lab61.Click, Lab62.Click, Lab63.Click, Lab64.Click, Lab81.Click, Lab82.Click, Lab83.Click, Lab84.Click, Lab85.Click, Lab86.Click, Lab87.Click, Lab88.Click, Lab89.Click, Lab90.Click, Lab91.Click, Lab92.Click, Lab93.Click, Lab94.Click, Lab95.Click, Lab96.Click, Lab105.Click, Lab106.Click, Lab107.Click, Lab108.Click, Lab109.Click, Lab110.Click, Lab111.Click, Lab112.Click, Lab117.Click, Lab118.Click, Lab119.Click, Lab120.Click, Lab123.Click, Lab124.Click
        Dim NoMatch As Integer
        NoMatch = SeulsLeschiffres(sender.name)
        LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
        If TABINT128AvanceText(NoMatch - 1, 7) > 0 Then
            RenvoieCtrlTEXT(NoMatch - 112, Owner).Text = NomDuVainqueur
            RenvoieCtrlTEXT(TABINT128AvanceText(NoMatch - 1, 7), Owner).Text = NomDuPerdant
        End If
        RangeDonDansTABINT128Rresults(NoMatch)
    End Sub
End Class
