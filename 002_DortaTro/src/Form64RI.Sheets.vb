''' <summary>
''' Members of Form64RI that its code calls and no file of this part held (Terminal's Form64RI and
''' Form64RIrep hold the same).
''' </summary>
Partial Public Class Form64RI

    ''' <summary>
    ''' Boxes 2k-1 and 2k feed box 64 + k: a double-click copies the name there.
    ''' </summary>
    Private Sub TraiteDblClic(ByVal sender As Object)
        Dim NuTer, NuTermTxt As Integer
        NuTer = ExtrNb(sender.name)
        NuTermTxt = NuTer
        If NuTermTxt Mod 2 = 1 Then NuTermTxt += 1
        NuTermTxt = CInt(64 + NuTermTxt / 2)
        RenvoieCtrl(NuTermTxt, Me).Text = RenvoieCtrl(NuTer, Me).Text
    End Sub

    ''' <summary>
    ''' Writes bout NoMatch's names, winner and "winner points / loser points" into row NoMatch - 1,
    ''' then stores the results, both panels and the file.
    ''' </summary>
    Private Sub RangeDonDansTab64RIresults(ByVal NoMatch As Integer)
        Tab64RIresults(NoMatch - 1, 0) = NomduRouge
        Tab64RIresults(NoMatch - 1, 1) = NomDuBlanc
        Tab64RIresults(NoMatch - 1, 2) = NomDuVainqueur
        Tab64RIresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsDsgTab(Tab64RIresults)
        SauvePanel()
        frmRep.SauvePanel()
        SavegTabDnsFich()
    End Sub

    Private Sub ButtonRepêchage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRepêchage.Click
        Me.Hide()
        ' Mono remontre à l'état normal une form cachée puis remontrée : le repêchage prend tout l'écran.
        frmRep.WindowState = FormWindowState.Normal : frmRep.StartPosition = FormStartPosition.Manual : frmRep.Bounds = Screen.PrimaryScreen.WorkingArea
        frmRep.ShowDialog(Me)
        ' Mono laisse cette form désactivée quand le dialogue se termine par Hide (bouton Tableau).
        Me.Enabled = True
        Me.Show()
        ' Mono rend à l'état normal une form cachée puis remontrée : elle est remise en plein écran.
        Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
        SauvePanel()
        ' Shown again, the repechage window runs its Load under Mono, which restores its panel from gTab:
        ' saved after the sheet's panel, whose hidden boxes 197/198 take the repechage's slots 462/463.
        frmRep.SauvePanel()
    End Sub

    ''' <summary>
    ''' Prints the sheet as the report of the 64 full repechage table.
    ''' </summary>
    Private Sub PictPrintIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        If ModeEssai = True Then
            MsgBox(TabLangCur(210))
        Else
            AffichetReport(TypeTab.Tab64RI)
        End If
    End Sub

End Class
