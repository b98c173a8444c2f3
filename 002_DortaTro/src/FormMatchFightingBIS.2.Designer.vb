Partial Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabValImmobB As System.Windows.Forms.Label
    Friend WithEvents LabAnnule As System.Windows.Forms.Label
    Friend WithEvents LabClear As System.Windows.Forms.Label
    Friend WithEvents LabNomCat As System.Windows.Forms.Label
    Friend WithEvents LabChronoMedRED As System.Windows.Forms.Label
    Friend WithEvents LabChronoMedBLUE As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents LabBarForeBleu As System.Windows.Forms.Label
    Friend WithEvents LabBarFondBleu As System.Windows.Forms.Label
    Friend WithEvents LabBarForeRouge As System.Windows.Forms.Label
    Friend WithEvents LabBarFondRouge As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents LabPTSRED As System.Windows.Forms.Label
    Friend WithEvents LabValImmobR As System.Windows.Forms.Label
    Friend WithEvents LabTémoinBlueChui1 As System.Windows.Forms.Label
    Friend WithEvents LabTémoinBlueChui2 As System.Windows.Forms.Label
    Friend WithEvents LabTémoinRedChui1 As System.Windows.Forms.Label
    Friend WithEvents PictCroixMedRED As System.Windows.Forms.PictureBox
    Friend WithEvents PictLogoJJIF As System.Windows.Forms.PictureBox
    Friend WithEvents LabPTSBLUE As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictFLAG As System.Windows.Forms.PictureBox
    Friend WithEvents LabChronoImmobBLUE As System.Windows.Forms.Label
    Friend WithEvents LabNameBlue As System.Windows.Forms.Label
    Friend WithEvents LabTémoinRedChui2 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabQuit As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabMaskWABLUE As System.Windows.Forms.Label
    Friend WithEvents LabIppon3PTSBLUEPart3 As System.Windows.Forms.Label
    Friend WithEvents LabIppon2PTSBLUEPart3 As System.Windows.Forms.Label
    Friend WithEvents LabIpponBLUEPart2 As System.Windows.Forms.Label
    Friend WithEvents LabIpponBLUEPart1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabWABLUEPart3 As System.Windows.Forms.Label
    Friend WithEvents LabWABLUEPart2 As System.Windows.Forms.Label
    Friend WithEvents LabWABLUEPart1 As System.Windows.Forms.Label
    Friend WithEvents LabResult As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LabelMainChronoStick As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabMaskWARED As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
