' Recentres a match scoreboard layout. The one method hides the picture, slides the whole score
' block sideways by a single offset, then rebuilds the point labels, shido lights and banners
' around the moved Label5 and Label7. Later placements read positions set earlier in the method,
' so the steps must run in the order written.
Imports System.Threading.Thread
Partial Public Class FormMatchNewaza1024
    Inherits System.Windows.Forms.Form

    Private Sub Centrage2020()

        PictureBox1.Visible = False
        'The pict is no longer visible 13/07/2012

        Dim taillemoitViewport As Integer = LabNameRed.Left + LabNameRed.Width - LabPTSRED.Width
        Dim tailleTotalePoints As Integer = LabPTSRED.Left + LabPTSRED.Width - (LabPTSRED.Width + LabPTSBLUE.Width)

        ' Division binds before the additions, so Delta is Label5's distance from LabPTSRED plus a
        ' sixth of LabPTSRED's width. With Label5.Left 500, LabPTSRED.Left 600 and width 120 it is
        ' 500-600+20 = -80, so subtracting it moves each control 80 pixels right.
        Dim Delta As Integer = CInt(Label5.Left - LabPTSRED.Left + LabPTSRED.Width / 6)

        LabValIpBlue.Left -= Delta
        Label2.Left -= Delta
        Label6.Left -= Delta
        Label8.Left -= Delta
        Label9.Left -= Delta
        Label10.Left -= Delta
        LabPtsAVBlue.Left -= Delta
        LabIndicNBAVBlue.Left -= Delta
        LabShidoBluePanel.Left -= Delta
        LabarreAVBlue.Left -= Delta
        LabHansokuBLUEdirect.Left -= Delta
        LabHansokuBLUE.Left -= Delta
        LabForfaitBLUE.Left -= Delta
        LabDécBLUE.Left -= Delta
        PictureBox3.Left -= Delta
        LabChronoMedBLUE.Left -= Delta
        LabIpponBlue.Left -= Delta
        LabPts5Blue.Left -= Delta
        LabPts4Blue.Left -= Delta
        LabPts3Blue.Left -= Delta
        LabPts2Blue.Left -= Delta
        LabPts1Blue.Left -= Delta
        PictCroixMedBLUE.Left -= Delta
        PictCroixMedRED.Left -= Delta
        Label5.Left -= Delta
        Label7.Left -= Delta
        PictureCartonB.Left -= Delta
        PictureCartonR.Left -= Delta
        LabValIpRed.Left -= Delta
        Label15.Left -= Delta
        Label14.Left -= Delta
        Label13.Left -= Delta
        Label12.Left -= Delta
        Label11.Left -= Delta
        LabPtsAVRed.Left -= Delta
        LabIndicNBAVRed.Left -= Delta
        LabShidoRedPanel.Left -= Delta
        LabarreAVRed.Left -= Delta
        LabHansokuREDdirect.Left -= Delta
        LabHansokuRED.Left -= Delta
        LabForfaitRED.Left -= Delta
        LabDécRED.Left -= Delta
        PictureBox4.Left -= Delta
        LabChronoMedRED.Left -= Delta
        LabIpponRed.Left -= Delta
        LabPts5Red.Left -= Delta
        LabPts4Red.Left -= Delta
        LabPts3Red.Left -= Delta
        LabPts2Red.Left -= Delta
        LabPts1Red.Left -= Delta


        ' These run after the shift so they read the moved markers: blue points end 5 pixels left
        ' of Label5, and red points start 5 pixels right of Label7's right edge.
        LabPTSBLUE.Left = Label5.Left - LabPTSBLUE.Width - 5
        LabPTSRED.Left = Label7.Left + Label7.Width + 5
        LabelEXTblanc.Visible = False
        LabelEXTrouge.Visible = False
        Dim Milieu As Integer = Label7.Left
        ' Milieu is Label7's left edge, not its centre, so the category and main clock centre on
        ' that x.
        LabNomCat.Left = CInt(Milieu - LabNomCat.Width / 2)
        LabChronoMAIN.Left = CInt(Milieu - LabChronoMAIN.Width / 2)
        LabAvantageBIGROUGE.Left = LabPTSRED.Left
        LabAvantageBIGBLEU.Left = LabPTSBLUE.Left

        '==============================
        '=              LIGHTS
        '==============================
        LabTémoinRedShido1.Left = LabPTSRED.Left
        ' Each light starts at the previous one's right edge, so the four tile without gaps.
        LabTémoinRedShido2.Left = LabTémoinRedShido1.Left + LabTémoinRedShido1.Width
        LabTémoinRedShido3.Left = LabTémoinRedShido2.Left + LabTémoinRedShido2.Width
        LabTémoinRedShido4.Left = LabTémoinRedShido3.Left + LabTémoinRedShido3.Width
        '===========
        LabTémoinBlueShido1.Left = LabPTSBLUE.Left
        LabTémoinBlueShido2.Left = LabTémoinBlueShido1.Left + LabTémoinBlueShido1.Width
        LabTémoinBlueShido3.Left = LabTémoinBlueShido2.Left + LabTémoinBlueShido2.Width
        LabTémoinBlueShido4.Left = LabTémoinBlueShido3.Left + LabTémoinBlueShido3.Width

        LabFinale.Left = LabPTSBLUE.Left
        ' The span runs from blue's left edge to red's right edge, so the final label and winner
        ' banner cover both scores.
        LabFinale.Width = LabPTSRED.Left + LabPTSRED.Width - LabPTSBLUE.Left

        LabBannièreWinner.Width = LabFinale.Width
        LabBannièreWinner.Left = LabFinale.Left

    End Sub

End Class
