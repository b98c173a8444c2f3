Partial Public Class FormTABINT128A
    ''' <summary>
    ''' The layout is built when the sheet is created, as the designer's constructor does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A bout label runs its bout (the number in the label's name, row NoMatch - 1 of
    ''' TABINT128AvanceText) as FormTABINT128.Lab1_Click does, then writes its results row. Bouts 121
    ''' to 124 end the half and feed FormTABINT128, the owner that shows it: the winner goes to its
    ''' box 9 to 12 (semi-finals 127 and 128), the loser to its repechage box named in column 7 of
    ''' the row (16 to 19, bouts 125 and 126).
    ''' </summary>
    Private Sub Lab1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click, Lab2.Click, Lab3.Click, Lab4.Click, Lab5.Click, Lab6.Click, Lab7.Click, Lab8.Click, Lab9.Click, Lab10.Click, Lab11.Click, Lab12.Click, Lab13.Click, Lab14.Click, Lab15.Click, Lab16.Click, Lab17.Click, Lab18.Click, Lab19.Click, Lab20.Click, Lab21.Click, Lab22.Click, Lab23.Click, Lab24.Click, Lab25.Click, Lab26.Click, Lab27.Click, Lab28.Click, Lab29.Click, Lab30.Click, Lab31.Click, Lab32.Click, Lab65.Click, Lab66.Click, Lab67.Click, Lab68.Click, Lab69.Click, Lab70.Click, Lab71.Click, Lab72.Click, Lab73.Click, Lab74.Click, Lab75.Click, Lab76.Click, Lab77.Click, Lab78.Click, Lab79.Click, Lab80.Click, Lab97.Click, Lab98.Click, Lab99.Click, Lab100.Click, Lab101.Click, Lab102.Click, Lab103.Click, Lab104.Click, Lab113.Click, Lab114.Click, Lab115.Click, Lab116.Click, Lab121.Click, Lab122.Click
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
