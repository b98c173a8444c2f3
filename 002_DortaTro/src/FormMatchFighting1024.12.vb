Imports System.Drawing 'Pour la couleur du texte clignotant
Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

    'MAIN
#Region "NomCatégorie"
    Private Sub LabNomCat_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabNomCat.DoubleClick
        TextBox2.Visible = True
        TextBox2.Text = LabNomCat.Text
        TextBox2.ForeColor = Color.Black
        ' Selecting before focusing lets typing replace the whole title.
        TextBox2.SelectAll()
        TextBox2.Focus()
    End Sub


    'Positionnement auto des lib NomCat afin qu'elle soit toujours visible même si écart de caractères trop important
    Private Sub CentrageNomCat()
        Dim pPosDepartLibCat As Integer
        Dim LaLargeur As Integer
        Dim LargeurLibCat As Integer
        Dim DebutGraph As Integer
        LargeurLibCat = LabNomCat.Width
        pPosDepartLibCat = LabNomCat.Left 'Récupère la position début de libéllé de catégorie
        DebutGraph = Panel1.Left + Panel2.Width
        LaLargeur = Me.Width

        ' The title is centred on DebutGraph when half its width fits to the right of it.
        ' Otherwise it is right-aligned to the form. Example: width 400, DebutGraph 600, form 1024
        ' gives 200 < 424, so Left = 400. Width 1000 gives Left = 24.
        If LargeurLibCat / 2 < LaLargeur - DebutGraph Then
            pPosDepartLibCat = CInt(DebutGraph - (LargeurLibCat / 2))
        Else
            pPosDepartLibCat = LaLargeur - LargeurLibCat
        End If
        LabNomCat.Left = pPosDepartLibCat
    End Sub

#End Region

    Private Sub LabelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelOptions.Click
        Dim FormOptionF As FormOptionsFight
        ' Options open only when every timer, the scrolling-text timer included, is stopped.
        ' Otherwise the click is ignored.
        Select Case True
            Case MainTimer.Enabled, ImmobRougeTimer.Enabled, ImmobBlueTimer.Enabled, MedicRedTimer.Enabled, MedicBlueTimer.Enabled, TexteDéfileTexteFinales.Enabled
                Exit Sub
        End Select
        If MainTimer.Enabled Then MainTimer.Stop()
        If ImmobRougeTimer.Enabled Then ImmobRougeTimer.Stop()
        If ImmobBlueTimer.Enabled Then ImmobBlueTimer.Stop()
        If MedicRedTimer.Enabled Then MedicRedTimer.Stop()
        If MedicBlueTimer.Enabled Then MedicBlueTimer.Stop()
        FormOptionF = New FormOptionsFight
        FormOptionF.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        FormOptionF.Dispose()
        Me.Refresh()
    End Sub

    'Lancement de la Minuterie
    Private Sub PictureBoxChrono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxChrono.Click
        Dim TempsCourt As Integer = 60
        Dim FormMinuterie1 As FormMinuterie

        'FormMinuterie (MAJ Gauche et Droit)
        TempsReposAprèsHikiwake = TempsCourt 'Change le temps d'attente minimum d'une minute dans la Minuterie
        FormMinuterie1 = New FormMinuterie
        FormMinuterie1.ShowDialog()
        FormMinuterie1.Dispose()
        TempsReposAprèsHikiwake = 0 'Reviens au temps d'attente minimun de 3 minutes dans la Minuterie

    End Sub

    'Réinit chrono principal de 2 minutes
    Private Sub réinitTimeMain2Min()
        MainTimer.Enabled = False
        MainTimer.Stop()
        ' Keeps the stopped flag matching the disabled timer.
        ChronoMainStoppé = True
        LabChronoMAIN.ForeColor = coulFond
        LabChronoMAIN.BackColor = Color.Black
        LabChronoMAIN.Text = "2:00"
        ' Keeps the saved fight time in step with the display, so a later restore shows 2:00.
        chTempsCombat = LabChronoMAIN.Text
    End Sub

    'Réinit du chrono 2min
    Private Sub Lab2minutes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab2minutes.Click
        réinitTimeMain2Min()
        Lab2minutes.Visible = False
        LabBannièreWinner.Visible = False
    End Sub
End Class
