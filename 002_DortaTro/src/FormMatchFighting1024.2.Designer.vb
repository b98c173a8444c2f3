Partial Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabIpponREDPart2 As System.Windows.Forms.Label
    Friend WithEvents LabWAREDPart1 As System.Windows.Forms.Label
    Friend WithEvents LabWAREDPart2 As System.Windows.Forms.Label
    Friend WithEvents LabWAREDPart3 As System.Windows.Forms.Label
    Friend WithEvents LabIpponREDPart1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabDecisionBLUE As System.Windows.Forms.Label
    Friend WithEvents LabForfaitBLUE As System.Windows.Forms.Label
    Friend WithEvents LabBlessureBLUE As System.Windows.Forms.Label
    Friend WithEvents LabHansokuBLUEdirect As System.Windows.Forms.Label
    Friend WithEvents LabHansokuBLUE As System.Windows.Forms.Label
    Friend WithEvents LabChuiBLUEPart3 As System.Windows.Forms.Label
    Friend WithEvents LabChuiBLUEPart2 As System.Windows.Forms.Label
    Friend WithEvents LabChuiBLUEPart1 As System.Windows.Forms.Label
    Friend WithEvents LabShidoBLUEPart3 As System.Windows.Forms.Label
    Friend WithEvents LabShidoBLUEPart2 As System.Windows.Forms.Label
    Friend WithEvents LabShidoBLUEPart1 As System.Windows.Forms.Label
    Friend WithEvents PanelShidoRED As System.Windows.Forms.Panel
    Friend WithEvents LabDecisionRED As System.Windows.Forms.Label
    Friend WithEvents LabForfaitRED As System.Windows.Forms.Label
    Friend WithEvents LabBlessureRED As System.Windows.Forms.Label
    Friend WithEvents LabHansokuREDdirect As System.Windows.Forms.Label
    Friend WithEvents LabHansokuRED As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabChuiREDPart2 As System.Windows.Forms.Label
    Friend WithEvents LabChuiREDPart1 As System.Windows.Forms.Label
    Friend WithEvents LabChuiREDPart3 As System.Windows.Forms.Label
    Friend WithEvents LabShidoREDPart2 As System.Windows.Forms.Label
    Friend WithEvents LabShidoREDPart1 As System.Windows.Forms.Label
    Friend WithEvents LabShidoREDPart3 As System.Windows.Forms.Label
    Friend WithEvents LabNameRed As System.Windows.Forms.Label
    Friend WithEvents LabelNoMatch As System.Windows.Forms.Label
    Friend WithEvents PictCroixMedBLUE As System.Windows.Forms.PictureBox
    Friend WithEvents LabChronoImmobRED As System.Windows.Forms.Label
    Friend WithEvents LabTémoinBlueIP1 As System.Windows.Forms.Label
    Friend WithEvents LabPTSRED As System.Windows.Forms.Label
    Friend WithEvents LabBannièreWinner As System.Windows.Forms.Label
End Class
