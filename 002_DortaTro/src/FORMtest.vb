' Runs one test match between a white and a red side, where totals are built up with the +100
' buttons or filled at random, and the result is worked out when the form closes. On load, the red
' name, white name and match label are copied from NomduRouge, NomDuBlanc and NumMatch. The Closed
' handler compares the two totals with Val and writes the winner and loser names to the form, or
' EGALITE on a draw. It then copies those names and the total texts into NomDuVainqueur,
' NomDuPerdant, PointsDuVainqueur and PointsDuPerdant, so those values are set only after the form
' has closed.
Partial Public Class FORMtest

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val reads the leading number of the text and gives 0 for an empty box, so a blank total
        ' becomes "100" and "250" becomes "350".
        TextTotalNomBlanc.Text = Val(TextTotalNomBlanc.Text) + 100
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextTotalNomRouge.Text = Val(TextTotalNomRouge.Text) + 100
    End Sub

    ''' <summary>
    ''' Runs whichever way the form is closed, so ButtFermer, ButAuto and the window's own close
    ''' button all produce a result.
    ''' </summary>
    Private Sub FORMtest_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' CALCUL DES VAINQUEURS
        If Val(TextTotalNomBlanc.Text) > Val(TextTotalNomRouge.Text) Then
            TextVainqueur.Text = TextNomBlanc.Text
            TextPerdant.Text = TextNomRouge.Text
        Else
            If Val(TextTotalNomBlanc.Text) < Val(TextTotalNomRouge.Text) Then
                TextVainqueur.Text = TextNomRouge.Text
                TextPerdant.Text = TextNomBlanc.Text
            Else
                If Val(TextTotalNomBlanc.Text) = Val(TextTotalNomRouge.Text) Then
                    TextVainqueur.Text = "EGALITE"
                    TextPerdant.Text = "EGALITE"
                End If
            End If
        End If

        ' Taken from the text boxes after they are filled above, so a draw stores EGALITE for both
        ' names.
        NomDuVainqueur = TextVainqueur.Text
        NomDuPerdant = TextPerdant.Text

        ' Compares the totals again to pick which total goes with the winner. On a draw the
        ' red total goes in PointsDuVainqueur and the white one in PointsDuPerdant.
        Select Case True
            Case Val(TextTotalNomBlanc.Text) > Val(TextTotalNomRouge.Text)
                ' Stores the text of the total as typed, not the number Val read from it.
                PointsDuVainqueur = TextTotalNomBlanc.Text

                PointsDuPerdant = TextTotalNomRouge.Text
            Case Val(TextTotalNomBlanc.Text) < Val(TextTotalNomRouge.Text)
                PointsDuVainqueur = TextTotalNomRouge.Text

                PointsDuPerdant = TextTotalNomBlanc.Text
            Case Val(TextTotalNomBlanc.Text) = Val(TextTotalNomRouge.Text)
                PointsDuVainqueur = TextTotalNomRouge.Text

                PointsDuPerdant = TextTotalNomBlanc.Text
        End Select
    End Sub

    Private Sub FORMtest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextNomRouge.Text = NomduRouge
        TextNomBlanc.Text = NomDuBlanc
        LabelNoMatch.Text = NumMatch
        TextVainqueur.Focus()
    End Sub

    Private Sub ButtFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtFermer.Click
        Close()
    End Sub

    ' RENVOI LE NOM DU VAINQUEUR ET PERDANT
    Private Sub ButtStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CALCUL DES VAINQUEURS
        If Val(TextTotalNomBlanc.Text) > Val(TextTotalNomRouge.Text) Then
            TextVainqueur.Text = TextNomBlanc.Text
            TextPerdant.Text = TextNomRouge.Text
        Else
            If Val(TextTotalNomBlanc.Text) < Val(TextTotalNomRouge.Text) Then
                TextVainqueur.Text = TextNomRouge.Text
                TextPerdant.Text = TextNomBlanc.Text
            Else
                If Val(TextTotalNomBlanc.Text) = Val(TextTotalNomRouge.Text) Then
                    TextVainqueur.Text = "EGALITE"
                    TextPerdant.Text = "EGALITE"
                End If
            End If
        End If
    End Sub

    Private Sub ButAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAuto.Click
        ' RENVOI UN TOTAL POUR TEST
        Randomize()
        ' Rnd is in [0,1), so Int(1000*Rnd+1) is 1 to 1000 and each total is 1001 to 2000.
        TextTotalNomBlanc.Text = CInt(Int((1000 * Rnd()) + 1)) + 1000
        TextTotalNomRouge.Text = CInt(Int((1000 * Rnd()) + 1)) + 1000
        ' Closing fires FORMtest_Closed, which scores these random totals at once.
        Close()
    End Sub
End Class
