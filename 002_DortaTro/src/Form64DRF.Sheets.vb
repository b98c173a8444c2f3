''' <summary>
''' Members of Form64DRF that its code calls and no file held.
''' </summary>
Partial Public Class Form64DRF

    ''' <summary>
    ''' Report items of each bout (set in Sub New), same rows as Tab64DRFAvanceText.
    ''' </summary>
    Protected Tab64DRFreport(,) As Integer

    ''' <summary>
    ''' Box n's text goes to gTab(265 + n) and the tags of boxes 1 to 126 to gTab(465 + n), the
    ''' slots AffichePanelEnregistré reads them from.
    ''' </summary>
    Private Sub SauvePanel()
        ' Each box is looked up once among the form's own controls: a search by name through every
        ' control and its children for each slot made each bye of the load take a quarter second.
        Dim i As Integer
        For i = 1 To 198
            Dim Cel As Control = Me.Controls("TextBox" & i)
            gTab(265 + i) = Cel.Text
            If i <= 126 Then gTab(465 + i) = Cel.Tag
        Next
    End Sub

    ''' <summary>
    ''' Writes bout NoMatch's names, winner and "winner points / loser points" into row NoMatch - 1,
    ''' then stores the results, both panels and the file.
    ''' </summary>
    Private Sub RangeDonDansTab64DRFresults(ByVal NoMatch As Integer)
        Tab64DRFresults(NoMatch - 1, 0) = NomduRouge
        Tab64DRFresults(NoMatch - 1, 1) = NomDuBlanc
        Tab64DRFresults(NoMatch - 1, 2) = NomDuVainqueur
        Tab64DRFresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsDsgTab(Tab64DRFresults)
        SauvePanel()
        frmRep.SauvePanel()
        SavegTabDnsFich()
    End Sub

End Class
