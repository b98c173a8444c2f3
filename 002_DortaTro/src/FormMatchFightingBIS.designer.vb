Partial Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    'NOTE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMatchFightingBIS))
        Me.LabValImmobB = New System.Windows.Forms.Label
        Me.LabAnnule = New System.Windows.Forms.Label
        Me.LabClear = New System.Windows.Forms.Label
        Me.LabNomCat = New System.Windows.Forms.Label
        Me.LabChronoMedRED = New System.Windows.Forms.Label
        Me.LabChronoMedBLUE = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.LabBarForeBleu = New System.Windows.Forms.Label
        Me.LabBarFondBleu = New System.Windows.Forms.Label
        Me.LabBarForeRouge = New System.Windows.Forms.Label
        Me.LabBarFondRouge = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.LabPTSRED = New System.Windows.Forms.Label
        Me.LabValImmobR = New System.Windows.Forms.Label
        Me.LabTémoinBlueChui1 = New System.Windows.Forms.Label
        Me.LabTémoinBlueChui2 = New System.Windows.Forms.Label
        Me.LabTémoinRedChui1 = New System.Windows.Forms.Label
        Me.LabPTSBLUE = New System.Windows.Forms.Label
        Me.LabChronoImmobBLUE = New System.Windows.Forms.Label
        Me.LabNameBlue = New System.Windows.Forms.Label
        Me.LabTémoinRedChui2 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Lab2minutes = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabMaskWABLUE = New System.Windows.Forms.Label
        Me.LabIppon3PTSBLUEPart3 = New System.Windows.Forms.Label
        Me.LabIppon2PTSBLUEPart3 = New System.Windows.Forms.Label
        Me.LabIpponBLUEPart2 = New System.Windows.Forms.Label
        Me.LabIpponBLUEPart1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LabWABLUEPart3 = New System.Windows.Forms.Label
        Me.LabWABLUEPart2 = New System.Windows.Forms.Label
        Me.LabWABLUEPart1 = New System.Windows.Forms.Label
        Me.LabResult = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.LabelMainChronoStick = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabMaskWARED = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabIppon3PTSREDPart3 = New System.Windows.Forms.Label
        Me.LabIppon2PTSREDPart3 = New System.Windows.Forms.Label
        Me.LabIpponREDPart2 = New System.Windows.Forms.Label
        Me.LabWAREDPart1 = New System.Windows.Forms.Label
        Me.LabWAREDPart2 = New System.Windows.Forms.Label
        Me.LabWAREDPart3 = New System.Windows.Forms.Label
        Me.LabIpponREDPart1 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabDecisionBLUE = New System.Windows.Forms.Label
        Me.LabForfaitBLUE = New System.Windows.Forms.Label
        Me.LabBlessureBLUE = New System.Windows.Forms.Label
        Me.LabHansokuBLUEdirect = New System.Windows.Forms.Label
        Me.LabHansokuBLUE = New System.Windows.Forms.Label
        Me.LabChuiBLUEPart3 = New System.Windows.Forms.Label
        Me.LabChuiBLUEPart2 = New System.Windows.Forms.Label
        Me.LabChuiBLUEPart1 = New System.Windows.Forms.Label
        Me.LabShidoBLUEPart3 = New System.Windows.Forms.Label
        Me.LabShidoBLUEPart2 = New System.Windows.Forms.Label
        Me.LabShidoBLUEPart1 = New System.Windows.Forms.Label
        Me.PanelShidoRED = New System.Windows.Forms.Panel
        Me.LabDecisionRED = New System.Windows.Forms.Label
        Me.LabForfaitRED = New System.Windows.Forms.Label
        Me.LabBlessureRED = New System.Windows.Forms.Label
        Me.LabHansokuREDdirect = New System.Windows.Forms.Label
        Me.LabHansokuRED = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabChuiREDPart2 = New System.Windows.Forms.Label
        Me.LabChuiREDPart1 = New System.Windows.Forms.Label
        Me.LabChuiREDPart3 = New System.Windows.Forms.Label
        Me.LabShidoREDPart2 = New System.Windows.Forms.Label
        Me.LabShidoREDPart1 = New System.Windows.Forms.Label
        Me.LabShidoREDPart3 = New System.Windows.Forms.Label
        Me.LabQuit = New System.Windows.Forms.Label
        Me.LabNameRed = New System.Windows.Forms.Label
        Me.LabelNoMatch = New System.Windows.Forms.Label
        Me.LabChronoImmobRED = New System.Windows.Forms.Label
        Me.LabTémoinBlueIP3 = New System.Windows.Forms.Label
        Me.LabTémoinBlueIP2 = New System.Windows.Forms.Label
        Me.LabTémoinBlueIP1 = New System.Windows.Forms.Label
        Me.LabTémoinRedIP2 = New System.Windows.Forms.Label
        Me.LabTémoinRedIP3 = New System.Windows.Forms.Label
        Me.LabTémoinRedIP1 = New System.Windows.Forms.Label
        Me.LabChronoMAIN = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabFinale = New System.Windows.Forms.Label
        Me.LabBannièreWinner = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.LabelOptions = New System.Windows.Forms.Label
        Me.PanelTeam = New System.Windows.Forms.Panel
        Me.Lab_Resul_Team = New System.Windows.Forms.Label
        Me.Pict_FlagWin_Team = New System.Windows.Forms.PictureBox
        Me.Lab_nb_PTS_B = New System.Windows.Forms.Label
        Me.Lab_nb_FI_B = New System.Windows.Forms.Label
        Me.Lab_V = New System.Windows.Forms.Label
        Me.Lab_FI = New System.Windows.Forms.Label
        Me.Lab_nb_V_B = New System.Windows.Forms.Label
        Me.Lab_nb_PTS_R = New System.Windows.Forms.Label
        Me.Lab_nb_FI_R = New System.Windows.Forms.Label
        Me.Lab_nb_V_R = New System.Windows.Forms.Label
        Me.Cbt7 = New System.Windows.Forms.Label
        Me.Cbt6 = New System.Windows.Forms.Label
        Me.Cbt5 = New System.Windows.Forms.Label
        Me.Cbt4 = New System.Windows.Forms.Label
        Me.Cbt3 = New System.Windows.Forms.Label
        Me.Cbt2 = New System.Windows.Forms.Label
        Me.Cbt1 = New System.Windows.Forms.Label
        Me.Lab_PTS = New System.Windows.Forms.Label
        Me.But_OK_Team = New System.Windows.Forms.Button
        Me.PictureBoxChrono = New System.Windows.Forms.PictureBox
        Me.PicturePaysRouge = New System.Windows.Forms.PictureBox
        Me.PicturePaysBlanc = New System.Windows.Forms.PictureBox
        Me.PictFLAG = New System.Windows.Forms.PictureBox
        Me.PictCroixMedRED = New System.Windows.Forms.PictureBox
        Me.PictLogoJJIF = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictCroixMedBLUE = New System.Windows.Forms.PictureBox
        Me.Lab_cat_team_show = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelShidoRED.SuspendLayout()
        Me.PanelTeam.SuspendLayout()
        CType(Me.Pict_FlagWin_Team, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxChrono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictFLAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictCroixMedRED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictLogoJJIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictCroixMedBLUE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabValImmobB
        '
        Me.LabValImmobB.AutoSize = True
        Me.LabValImmobB.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobB.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabValImmobB.Location = New System.Drawing.Point(435, 588)
        Me.LabValImmobB.Name = "LabValImmobB"
        Me.LabValImmobB.Size = New System.Drawing.Size(40, 31)
        Me.LabValImmobB.TabIndex = 206
        Me.LabValImmobB.Text = "W"
        Me.LabValImmobB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabAnnule
        '
        Me.LabAnnule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabAnnule.ForeColor = System.Drawing.Color.Red
        Me.LabAnnule.Location = New System.Drawing.Point(7, 448)
        Me.LabAnnule.Name = "LabAnnule"
        Me.LabAnnule.Size = New System.Drawing.Size(81, 28)
        Me.LabAnnule.TabIndex = 213
        Me.LabAnnule.Text = "Annule"
        Me.LabAnnule.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabClear
        '
        Me.LabClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClear.ForeColor = System.Drawing.Color.Yellow
        Me.LabClear.Location = New System.Drawing.Point(7, 434)
        Me.LabClear.Name = "LabClear"
        Me.LabClear.Size = New System.Drawing.Size(81, 16)
        Me.LabClear.TabIndex = 174
        Me.LabClear.Text = "Clear"
        Me.LabClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNomCat
        '
        Me.LabNomCat.BackColor = System.Drawing.Color.Transparent
        Me.LabNomCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNomCat.ForeColor = System.Drawing.Color.LawnGreen
        Me.LabNomCat.Location = New System.Drawing.Point(37, 493)
        Me.LabNomCat.Name = "LabNomCat"
        Me.LabNomCat.Size = New System.Drawing.Size(428, 84)
        Me.LabNomCat.TabIndex = 211
        Me.LabNomCat.Text = "Catégorie"
        Me.LabNomCat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChronoMedRED
        '
        Me.LabChronoMedRED.AutoSize = True
        Me.LabChronoMedRED.BackColor = System.Drawing.Color.Black
        Me.LabChronoMedRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMedRED.ForeColor = System.Drawing.Color.Red
        Me.LabChronoMedRED.Location = New System.Drawing.Point(315, 127)
        Me.LabChronoMedRED.Name = "LabChronoMedRED"
        Me.LabChronoMedRED.Size = New System.Drawing.Size(83, 39)
        Me.LabChronoMedRED.TabIndex = 193
        Me.LabChronoMedRED.Text = "2:00"
        Me.LabChronoMedRED.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabChronoMedBLUE
        '
        Me.LabChronoMedBLUE.AutoSize = True
        Me.LabChronoMedBLUE.BackColor = System.Drawing.Color.Black
        Me.LabChronoMedBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMedBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabChronoMedBLUE.Location = New System.Drawing.Point(315, 606)
        Me.LabChronoMedBLUE.Name = "LabChronoMedBLUE"
        Me.LabChronoMedBLUE.Size = New System.Drawing.Size(83, 39)
        Me.LabChronoMedBLUE.TabIndex = 194
        Me.LabChronoMedBLUE.Text = "2:00"
        Me.LabChronoMedBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Yellow
        Me.Label52.Location = New System.Drawing.Point(12, 378)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 36)
        Me.Label52.TabIndex = 212
        Me.Label52.Text = ">S<"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabBarForeBleu
        '
        Me.LabBarForeBleu.BackColor = System.Drawing.Color.PowderBlue
        Me.LabBarForeBleu.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabBarForeBleu.Location = New System.Drawing.Point(689, 358)
        Me.LabBarForeBleu.Name = "LabBarForeBleu"
        Me.LabBarForeBleu.Size = New System.Drawing.Size(0, 53)
        Me.LabBarForeBleu.TabIndex = 204
        '
        'LabBarFondBleu
        '
        Me.LabBarFondBleu.BackColor = System.Drawing.Color.Red
        Me.LabBarFondBleu.Location = New System.Drawing.Point(689, 358)
        Me.LabBarFondBleu.Name = "LabBarFondBleu"
        Me.LabBarFondBleu.Size = New System.Drawing.Size(322, 54)
        Me.LabBarFondBleu.TabIndex = 203
        Me.LabBarFondBleu.Visible = False
        '
        'LabBarForeRouge
        '
        Me.LabBarForeRouge.BackColor = System.Drawing.Color.Red
        Me.LabBarForeRouge.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabBarForeRouge.Location = New System.Drawing.Point(689, 358)
        Me.LabBarForeRouge.Name = "LabBarForeRouge"
        Me.LabBarForeRouge.Size = New System.Drawing.Size(0, 53)
        Me.LabBarForeRouge.TabIndex = 201
        '
        'LabBarFondRouge
        '
        Me.LabBarFondRouge.BackColor = System.Drawing.Color.PowderBlue
        Me.LabBarFondRouge.Location = New System.Drawing.Point(689, 358)
        Me.LabBarFondRouge.Name = "LabBarFondRouge"
        Me.LabBarFondRouge.Size = New System.Drawing.Size(322, 54)
        Me.LabBarFondRouge.TabIndex = 202
        Me.LabBarFondRouge.Visible = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(543, 100)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(124, 40)
        Me.Label46.TabIndex = 207
        Me.Label46.Text = "Osaekomi"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPTSRED
        '
        Me.LabPTSRED.BackColor = System.Drawing.Color.Black
        Me.LabPTSRED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPTSRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPTSRED.ForeColor = System.Drawing.Color.Red
        Me.LabPTSRED.Location = New System.Drawing.Point(688, 33)
        Me.LabPTSRED.Name = "LabPTSRED"
        Me.LabPTSRED.Size = New System.Drawing.Size(323, 240)
        Me.LabPTSRED.TabIndex = 176
        Me.LabPTSRED.Text = "45"
        Me.LabPTSRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabValImmobR
        '
        Me.LabValImmobR.AutoSize = True
        Me.LabValImmobR.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobR.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobR.ForeColor = System.Drawing.Color.Red
        Me.LabValImmobR.Location = New System.Drawing.Point(446, 130)
        Me.LabValImmobR.Name = "LabValImmobR"
        Me.LabValImmobR.Size = New System.Drawing.Size(40, 31)
        Me.LabValImmobR.TabIndex = 205
        Me.LabValImmobR.Text = "W"
        Me.LabValImmobR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTémoinBlueChui1
        '
        Me.LabTémoinBlueChui1.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueChui1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueChui1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTémoinBlueChui1.Location = New System.Drawing.Point(688, 462)
        Me.LabTémoinBlueChui1.Name = "LabTémoinBlueChui1"
        Me.LabTémoinBlueChui1.Size = New System.Drawing.Size(161, 32)
        Me.LabTémoinBlueChui1.TabIndex = 183
        Me.LabTémoinBlueChui1.Text = "- - - Penalty - - -"
        Me.LabTémoinBlueChui1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueChui2
        '
        Me.LabTémoinBlueChui2.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueChui2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueChui2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueChui2.Location = New System.Drawing.Point(850, 462)
        Me.LabTémoinBlueChui2.Name = "LabTémoinBlueChui2"
        Me.LabTémoinBlueChui2.Size = New System.Drawing.Size(161, 32)
        Me.LabTémoinBlueChui2.TabIndex = 184
        Me.LabTémoinBlueChui2.Text = "- - - Penalty - - -"
        Me.LabTémoinBlueChui2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedChui1
        '
        Me.LabTémoinRedChui1.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedChui1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedChui1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedChui1.Location = New System.Drawing.Point(688, 273)
        Me.LabTémoinRedChui1.Name = "LabTémoinRedChui1"
        Me.LabTémoinRedChui1.Size = New System.Drawing.Size(161, 32)
        Me.LabTémoinRedChui1.TabIndex = 185
        Me.LabTémoinRedChui1.Text = "- - - Penalty - - -"
        Me.LabTémoinRedChui1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPTSBLUE
        '
        Me.LabPTSBLUE.BackColor = System.Drawing.Color.Black
        Me.LabPTSBLUE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPTSBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPTSBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabPTSBLUE.Location = New System.Drawing.Point(688, 494)
        Me.LabPTSBLUE.Name = "LabPTSBLUE"
        Me.LabPTSBLUE.Size = New System.Drawing.Size(323, 240)
        Me.LabPTSBLUE.TabIndex = 175
        Me.LabPTSBLUE.Text = "45"
        Me.LabPTSBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChronoImmobBLUE
        '
        Me.LabChronoImmobBLUE.BackColor = System.Drawing.Color.Black
        Me.LabChronoImmobBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoImmobBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabChronoImmobBLUE.Location = New System.Drawing.Point(543, 551)
        Me.LabChronoImmobBLUE.Name = "LabChronoImmobBLUE"
        Me.LabChronoImmobBLUE.Size = New System.Drawing.Size(124, 84)
        Me.LabChronoImmobBLUE.TabIndex = 189
        Me.LabChronoImmobBLUE.Text = "00"
        Me.LabChronoImmobBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNameBlue
        '
        Me.LabNameBlue.AutoEllipsis = True
        Me.LabNameBlue.BackColor = System.Drawing.Color.Black
        Me.LabNameBlue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabNameBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNameBlue.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabNameBlue.Location = New System.Drawing.Point(8, 667)
        Me.LabNameBlue.Name = "LabNameBlue"
        Me.LabNameBlue.Size = New System.Drawing.Size(670, 92)
        Me.LabNameBlue.TabIndex = 187
        Me.LabNameBlue.Text = "TARTEMPION LEO"
        Me.LabNameBlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTémoinRedChui2
        '
        Me.LabTémoinRedChui2.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedChui2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedChui2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedChui2.Location = New System.Drawing.Point(850, 273)
        Me.LabTémoinRedChui2.Name = "LabTémoinRedChui2"
        Me.LabTémoinRedChui2.Size = New System.Drawing.Size(161, 32)
        Me.LabTémoinRedChui2.TabIndex = 186
        Me.LabTémoinRedChui2.Text = "- - - Penalty - - -"
        Me.LabTémoinRedChui2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Black
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.PowderBlue
        Me.Label47.Location = New System.Drawing.Point(543, 631)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(124, 40)
        Me.Label47.TabIndex = 208
        Me.Label47.Text = "Osaekomi"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Lab2minutes)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.LabResult)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.LabelMainChronoStick)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.PanelShidoRED)
        Me.Panel1.Location = New System.Drawing.Point(524, 229)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(164, 340)
        Me.Panel1.TabIndex = 199
        '
        'Lab2minutes
        '
        Me.Lab2minutes.BackColor = System.Drawing.Color.Yellow
        Me.Lab2minutes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab2minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2minutes.ForeColor = System.Drawing.Color.Black
        Me.Lab2minutes.Location = New System.Drawing.Point(35, 317)
        Me.Lab2minutes.Name = "Lab2minutes"
        Me.Lab2minutes.Size = New System.Drawing.Size(96, 16)
        Me.Lab2minutes.TabIndex = 92
        Me.Lab2minutes.Text = "2 mn"
        Me.Lab2minutes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab2minutes.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.LabMaskWABLUE)
        Me.Panel3.Controls.Add(Me.LabIppon3PTSBLUEPart3)
        Me.Panel3.Controls.Add(Me.LabIppon2PTSBLUEPart3)
        Me.Panel3.Controls.Add(Me.LabIpponBLUEPart2)
        Me.Panel3.Controls.Add(Me.LabIpponBLUEPart1)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.LabWABLUEPart3)
        Me.Panel3.Controls.Add(Me.LabWABLUEPart2)
        Me.Panel3.Controls.Add(Me.LabWABLUEPart1)
        Me.Panel3.Location = New System.Drawing.Point(83, 201)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(76, 100)
        Me.Panel3.TabIndex = 93
        '
        'LabMaskWABLUE
        '
        Me.LabMaskWABLUE.BackColor = System.Drawing.Color.Black
        Me.LabMaskWABLUE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabMaskWABLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabMaskWABLUE.ForeColor = System.Drawing.Color.White
        Me.LabMaskWABLUE.Location = New System.Drawing.Point(50, 25)
        Me.LabMaskWABLUE.Name = "LabMaskWABLUE"
        Me.LabMaskWABLUE.Size = New System.Drawing.Size(24, 72)
        Me.LabMaskWABLUE.TabIndex = 82
        Me.LabMaskWABLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon3PTSBLUEPart3
        '
        Me.LabIppon3PTSBLUEPart3.BackColor = System.Drawing.Color.Black
        Me.LabIppon3PTSBLUEPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIppon3PTSBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon3PTSBLUEPart3.ForeColor = System.Drawing.Color.White
        Me.LabIppon3PTSBLUEPart3.Location = New System.Drawing.Point(28, 75)
        Me.LabIppon3PTSBLUEPart3.Name = "LabIppon3PTSBLUEPart3"
        Me.LabIppon3PTSBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon3PTSBLUEPart3.TabIndex = 66
        Me.LabIppon3PTSBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon2PTSBLUEPart3
        '
        Me.LabIppon2PTSBLUEPart3.BackColor = System.Drawing.Color.Black
        Me.LabIppon2PTSBLUEPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIppon2PTSBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon2PTSBLUEPart3.ForeColor = System.Drawing.Color.White
        Me.LabIppon2PTSBLUEPart3.Location = New System.Drawing.Point(4, 75)
        Me.LabIppon2PTSBLUEPart3.Name = "LabIppon2PTSBLUEPart3"
        Me.LabIppon2PTSBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon2PTSBLUEPart3.TabIndex = 65
        Me.LabIppon2PTSBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponBLUEPart2
        '
        Me.LabIpponBLUEPart2.BackColor = System.Drawing.Color.Black
        Me.LabIpponBLUEPart2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIpponBLUEPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponBLUEPart2.ForeColor = System.Drawing.Color.White
        Me.LabIpponBLUEPart2.Location = New System.Drawing.Point(4, 51)
        Me.LabIpponBLUEPart2.Name = "LabIpponBLUEPart2"
        Me.LabIpponBLUEPart2.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponBLUEPart2.TabIndex = 62
        Me.LabIpponBLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponBLUEPart1
        '
        Me.LabIpponBLUEPart1.BackColor = System.Drawing.Color.Black
        Me.LabIpponBLUEPart1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIpponBLUEPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponBLUEPart1.ForeColor = System.Drawing.Color.White
        Me.LabIpponBLUEPart1.Location = New System.Drawing.Point(4, 27)
        Me.LabIpponBLUEPart1.Name = "LabIpponBLUEPart1"
        Me.LabIpponBLUEPart1.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponBLUEPart1.TabIndex = 61
        Me.LabIpponBLUEPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.PowderBlue
        Me.Label8.Location = New System.Drawing.Point(4, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 16)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Ippon     WA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabWABLUEPart3
        '
        Me.LabWABLUEPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabWABLUEPart3.Location = New System.Drawing.Point(52, 75)
        Me.LabWABLUEPart3.Name = "LabWABLUEPart3"
        Me.LabWABLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabWABLUEPart3.TabIndex = 67
        Me.LabWABLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWABLUEPart2
        '
        Me.LabWABLUEPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabWABLUEPart2.Location = New System.Drawing.Point(52, 51)
        Me.LabWABLUEPart2.Name = "LabWABLUEPart2"
        Me.LabWABLUEPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabWABLUEPart2.TabIndex = 64
        Me.LabWABLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWABLUEPart1
        '
        Me.LabWABLUEPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabWABLUEPart1.Location = New System.Drawing.Point(52, 27)
        Me.LabWABLUEPart1.Name = "LabWABLUEPart1"
        Me.LabWABLUEPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabWABLUEPart1.TabIndex = 63
        Me.LabWABLUEPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabResult
        '
        Me.LabResult.BackColor = System.Drawing.Color.DimGray
        Me.LabResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabResult.ForeColor = System.Drawing.Color.White
        Me.LabResult.Location = New System.Drawing.Point(34, 301)
        Me.LabResult.Name = "LabResult"
        Me.LabResult.Size = New System.Drawing.Size(96, 16)
        Me.LabResult.TabIndex = 92
        Me.LabResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(49, 186)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(69, 14)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 89
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(49, 117)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(69, 14)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 88
        Me.PictureBox3.TabStop = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label38.Location = New System.Drawing.Point(49, 168)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(69, 17)
        Me.Label38.TabIndex = 87
        '
        'LabelMainChronoStick
        '
        Me.LabelMainChronoStick.BackColor = System.Drawing.Color.Yellow
        Me.LabelMainChronoStick.Location = New System.Drawing.Point(49, 150)
        Me.LabelMainChronoStick.Name = "LabelMainChronoStick"
        Me.LabelMainChronoStick.Size = New System.Drawing.Size(69, 17)
        Me.LabelMainChronoStick.TabIndex = 86
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(49, 132)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(69, 17)
        Me.Label36.TabIndex = 85
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.LabMaskWARED)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.LabIppon3PTSREDPart3)
        Me.Panel2.Controls.Add(Me.LabIppon2PTSREDPart3)
        Me.Panel2.Controls.Add(Me.LabIpponREDPart2)
        Me.Panel2.Controls.Add(Me.LabWAREDPart1)
        Me.Panel2.Controls.Add(Me.LabWAREDPart2)
        Me.Panel2.Controls.Add(Me.LabWAREDPart3)
        Me.Panel2.Controls.Add(Me.LabIpponREDPart1)
        Me.Panel2.Location = New System.Drawing.Point(82, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(76, 99)
        Me.Panel2.TabIndex = 83
        '
        'LabMaskWARED
        '
        Me.LabMaskWARED.BackColor = System.Drawing.Color.Black
        Me.LabMaskWARED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabMaskWARED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabMaskWARED.ForeColor = System.Drawing.Color.White
        Me.LabMaskWARED.Location = New System.Drawing.Point(50, 25)
        Me.LabMaskWARED.Name = "LabMaskWARED"
        Me.LabMaskWARED.Size = New System.Drawing.Size(24, 72)
        Me.LabMaskWARED.TabIndex = 81
        Me.LabMaskWARED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(4, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 16)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Ippon     WA"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon3PTSREDPart3
        '
        Me.LabIppon3PTSREDPart3.BackColor = System.Drawing.Color.Black
        Me.LabIppon3PTSREDPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIppon3PTSREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon3PTSREDPart3.ForeColor = System.Drawing.Color.White
        Me.LabIppon3PTSREDPart3.Location = New System.Drawing.Point(28, 75)
        Me.LabIppon3PTSREDPart3.Name = "LabIppon3PTSREDPart3"
        Me.LabIppon3PTSREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon3PTSREDPart3.TabIndex = 66
        Me.LabIppon3PTSREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon2PTSREDPart3
        '
        Me.LabIppon2PTSREDPart3.BackColor = System.Drawing.Color.Black
        Me.LabIppon2PTSREDPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIppon2PTSREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon2PTSREDPart3.ForeColor = System.Drawing.Color.White
        Me.LabIppon2PTSREDPart3.Location = New System.Drawing.Point(4, 75)
        Me.LabIppon2PTSREDPart3.Name = "LabIppon2PTSREDPart3"
        Me.LabIppon2PTSREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon2PTSREDPart3.TabIndex = 65
        Me.LabIppon2PTSREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponREDPart2
        '
        Me.LabIpponREDPart2.BackColor = System.Drawing.Color.Black
        Me.LabIpponREDPart2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIpponREDPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponREDPart2.ForeColor = System.Drawing.Color.White
        Me.LabIpponREDPart2.Location = New System.Drawing.Point(4, 51)
        Me.LabIpponREDPart2.Name = "LabIpponREDPart2"
        Me.LabIpponREDPart2.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponREDPart2.TabIndex = 64
        Me.LabIpponREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWAREDPart1
        '
        Me.LabWAREDPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabWAREDPart1.Location = New System.Drawing.Point(52, 27)
        Me.LabWAREDPart1.Name = "LabWAREDPart1"
        Me.LabWAREDPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabWAREDPart1.TabIndex = 63
        Me.LabWAREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWAREDPart2
        '
        Me.LabWAREDPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabWAREDPart2.Location = New System.Drawing.Point(52, 51)
        Me.LabWAREDPart2.Name = "LabWAREDPart2"
        Me.LabWAREDPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabWAREDPart2.TabIndex = 62
        Me.LabWAREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWAREDPart3
        '
        Me.LabWAREDPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabWAREDPart3.Location = New System.Drawing.Point(52, 75)
        Me.LabWAREDPart3.Name = "LabWAREDPart3"
        Me.LabWAREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabWAREDPart3.TabIndex = 61
        Me.LabWAREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponREDPart1
        '
        Me.LabIpponREDPart1.BackColor = System.Drawing.Color.Black
        Me.LabIpponREDPart1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIpponREDPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponREDPart1.ForeColor = System.Drawing.Color.White
        Me.LabIpponREDPart1.Location = New System.Drawing.Point(4, 27)
        Me.LabIpponREDPart1.Name = "LabIpponREDPart1"
        Me.LabIpponREDPart1.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponREDPart1.TabIndex = 60
        Me.LabIpponREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.LabDecisionBLUE)
        Me.Panel4.Controls.Add(Me.LabForfaitBLUE)
        Me.Panel4.Controls.Add(Me.LabBlessureBLUE)
        Me.Panel4.Controls.Add(Me.LabHansokuBLUEdirect)
        Me.Panel4.Controls.Add(Me.LabHansokuBLUE)
        Me.Panel4.Controls.Add(Me.LabChuiBLUEPart3)
        Me.Panel4.Controls.Add(Me.LabChuiBLUEPart2)
        Me.Panel4.Controls.Add(Me.LabChuiBLUEPart1)
        Me.Panel4.Controls.Add(Me.LabShidoBLUEPart3)
        Me.Panel4.Controls.Add(Me.LabShidoBLUEPart2)
        Me.Panel4.Controls.Add(Me.LabShidoBLUEPart1)
        Me.Panel4.Location = New System.Drawing.Point(5, 201)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(76, 100)
        Me.Panel4.TabIndex = 82
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.PowderBlue
        Me.Label12.Location = New System.Drawing.Point(6, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 12)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "S.  C."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabDecisionBLUE
        '
        Me.LabDecisionBLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabDecisionBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabDecisionBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabDecisionBLUE.Location = New System.Drawing.Point(55, 74)
        Me.LabDecisionBLUE.Name = "LabDecisionBLUE"
        Me.LabDecisionBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabDecisionBLUE.TabIndex = 73
        Me.LabDecisionBLUE.Text = "D"
        Me.LabDecisionBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabForfaitBLUE
        '
        Me.LabForfaitBLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabForfaitBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabForfaitBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabForfaitBLUE.Location = New System.Drawing.Point(55, 58)
        Me.LabForfaitBLUE.Name = "LabForfaitBLUE"
        Me.LabForfaitBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabForfaitBLUE.TabIndex = 72
        Me.LabForfaitBLUE.Text = "F"
        Me.LabForfaitBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabBlessureBLUE
        '
        Me.LabBlessureBLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabBlessureBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabBlessureBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabBlessureBLUE.Location = New System.Drawing.Point(55, 42)
        Me.LabBlessureBLUE.Name = "LabBlessureBLUE"
        Me.LabBlessureBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabBlessureBLUE.TabIndex = 71
        Me.LabBlessureBLUE.Text = "M"
        Me.LabBlessureBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuBLUEdirect
        '
        Me.LabHansokuBLUEdirect.BackColor = System.Drawing.Color.Transparent
        Me.LabHansokuBLUEdirect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuBLUEdirect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuBLUEdirect.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabHansokuBLUEdirect.Location = New System.Drawing.Point(55, 10)
        Me.LabHansokuBLUEdirect.Name = "LabHansokuBLUEdirect"
        Me.LabHansokuBLUEdirect.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuBLUEdirect.TabIndex = 70
        Me.LabHansokuBLUEdirect.Text = "X"
        Me.LabHansokuBLUEdirect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuBLUE
        '
        Me.LabHansokuBLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabHansokuBLUE.Location = New System.Drawing.Point(55, 26)
        Me.LabHansokuBLUE.Name = "LabHansokuBLUE"
        Me.LabHansokuBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuBLUE.TabIndex = 69
        Me.LabHansokuBLUE.Text = "H"
        Me.LabHansokuBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiBLUEPart3
        '
        Me.LabChuiBLUEPart3.BackColor = System.Drawing.Color.Black
        Me.LabChuiBLUEPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabChuiBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiBLUEPart3.ForeColor = System.Drawing.Color.White
        Me.LabChuiBLUEPart3.Location = New System.Drawing.Point(30, 73)
        Me.LabChuiBLUEPart3.Name = "LabChuiBLUEPart3"
        Me.LabChuiBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiBLUEPart3.TabIndex = 55
        Me.LabChuiBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiBLUEPart2
        '
        Me.LabChuiBLUEPart2.BackColor = System.Drawing.Color.Black
        Me.LabChuiBLUEPart2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabChuiBLUEPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiBLUEPart2.ForeColor = System.Drawing.Color.White
        Me.LabChuiBLUEPart2.Location = New System.Drawing.Point(30, 51)
        Me.LabChuiBLUEPart2.Name = "LabChuiBLUEPart2"
        Me.LabChuiBLUEPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiBLUEPart2.TabIndex = 54
        Me.LabChuiBLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiBLUEPart1
        '
        Me.LabChuiBLUEPart1.BackColor = System.Drawing.Color.Black
        Me.LabChuiBLUEPart1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabChuiBLUEPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiBLUEPart1.ForeColor = System.Drawing.Color.White
        Me.LabChuiBLUEPart1.Location = New System.Drawing.Point(30, 28)
        Me.LabChuiBLUEPart1.Name = "LabChuiBLUEPart1"
        Me.LabChuiBLUEPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiBLUEPart1.TabIndex = 53
        Me.LabChuiBLUEPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoBLUEPart3
        '
        Me.LabShidoBLUEPart3.BackColor = System.Drawing.Color.Black
        Me.LabShidoBLUEPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoBLUEPart3.ForeColor = System.Drawing.Color.White
        Me.LabShidoBLUEPart3.Location = New System.Drawing.Point(6, 73)
        Me.LabShidoBLUEPart3.Name = "LabShidoBLUEPart3"
        Me.LabShidoBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoBLUEPart3.TabIndex = 52
        Me.LabShidoBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoBLUEPart2
        '
        Me.LabShidoBLUEPart2.BackColor = System.Drawing.Color.Black
        Me.LabShidoBLUEPart2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoBLUEPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoBLUEPart2.ForeColor = System.Drawing.Color.White
        Me.LabShidoBLUEPart2.Location = New System.Drawing.Point(6, 51)
        Me.LabShidoBLUEPart2.Name = "LabShidoBLUEPart2"
        Me.LabShidoBLUEPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoBLUEPart2.TabIndex = 51
        Me.LabShidoBLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoBLUEPart1
        '
        Me.LabShidoBLUEPart1.BackColor = System.Drawing.Color.Black
        Me.LabShidoBLUEPart1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoBLUEPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoBLUEPart1.ForeColor = System.Drawing.Color.White
        Me.LabShidoBLUEPart1.Location = New System.Drawing.Point(6, 28)
        Me.LabShidoBLUEPart1.Name = "LabShidoBLUEPart1"
        Me.LabShidoBLUEPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoBLUEPart1.TabIndex = 50
        Me.LabShidoBLUEPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelShidoRED
        '
        Me.PanelShidoRED.BackColor = System.Drawing.Color.Black
        Me.PanelShidoRED.Controls.Add(Me.LabDecisionRED)
        Me.PanelShidoRED.Controls.Add(Me.LabForfaitRED)
        Me.PanelShidoRED.Controls.Add(Me.LabBlessureRED)
        Me.PanelShidoRED.Controls.Add(Me.LabHansokuREDdirect)
        Me.PanelShidoRED.Controls.Add(Me.LabHansokuRED)
        Me.PanelShidoRED.Controls.Add(Me.Label1)
        Me.PanelShidoRED.Controls.Add(Me.LabChuiREDPart2)
        Me.PanelShidoRED.Controls.Add(Me.LabChuiREDPart1)
        Me.PanelShidoRED.Controls.Add(Me.LabChuiREDPart3)
        Me.PanelShidoRED.Controls.Add(Me.LabShidoREDPart2)
        Me.PanelShidoRED.Controls.Add(Me.LabShidoREDPart1)
        Me.PanelShidoRED.Controls.Add(Me.LabShidoREDPart3)
        Me.PanelShidoRED.Location = New System.Drawing.Point(5, 10)
        Me.PanelShidoRED.Name = "PanelShidoRED"
        Me.PanelShidoRED.Size = New System.Drawing.Size(76, 99)
        Me.PanelShidoRED.TabIndex = 81
        '
        'LabDecisionRED
        '
        Me.LabDecisionRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabDecisionRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabDecisionRED.ForeColor = System.Drawing.Color.Red
        Me.LabDecisionRED.Location = New System.Drawing.Point(55, 74)
        Me.LabDecisionRED.Name = "LabDecisionRED"
        Me.LabDecisionRED.Size = New System.Drawing.Size(16, 16)
        Me.LabDecisionRED.TabIndex = 68
        Me.LabDecisionRED.Text = "D"
        Me.LabDecisionRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabForfaitRED
        '
        Me.LabForfaitRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabForfaitRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabForfaitRED.ForeColor = System.Drawing.Color.Red
        Me.LabForfaitRED.Location = New System.Drawing.Point(55, 58)
        Me.LabForfaitRED.Name = "LabForfaitRED"
        Me.LabForfaitRED.Size = New System.Drawing.Size(16, 16)
        Me.LabForfaitRED.TabIndex = 67
        Me.LabForfaitRED.Text = "F"
        Me.LabForfaitRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabBlessureRED
        '
        Me.LabBlessureRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabBlessureRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabBlessureRED.ForeColor = System.Drawing.Color.Red
        Me.LabBlessureRED.Location = New System.Drawing.Point(55, 42)
        Me.LabBlessureRED.Name = "LabBlessureRED"
        Me.LabBlessureRED.Size = New System.Drawing.Size(16, 16)
        Me.LabBlessureRED.TabIndex = 66
        Me.LabBlessureRED.Text = "M"
        Me.LabBlessureRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuREDdirect
        '
        Me.LabHansokuREDdirect.BackColor = System.Drawing.Color.Transparent
        Me.LabHansokuREDdirect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuREDdirect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuREDdirect.ForeColor = System.Drawing.Color.Red
        Me.LabHansokuREDdirect.Location = New System.Drawing.Point(55, 10)
        Me.LabHansokuREDdirect.Name = "LabHansokuREDdirect"
        Me.LabHansokuREDdirect.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuREDdirect.TabIndex = 65
        Me.LabHansokuREDdirect.Text = "X"
        Me.LabHansokuREDdirect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuRED
        '
        Me.LabHansokuRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuRED.ForeColor = System.Drawing.Color.Red
        Me.LabHansokuRED.Location = New System.Drawing.Point(55, 26)
        Me.LabHansokuRED.Name = "LabHansokuRED"
        Me.LabHansokuRED.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuRED.TabIndex = 64
        Me.LabHansokuRED.Text = "H"
        Me.LabHansokuRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "S.  C."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiREDPart2
        '
        Me.LabChuiREDPart2.BackColor = System.Drawing.Color.Black
        Me.LabChuiREDPart2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabChuiREDPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiREDPart2.ForeColor = System.Drawing.Color.White
        Me.LabChuiREDPart2.Location = New System.Drawing.Point(30, 51)
        Me.LabChuiREDPart2.Name = "LabChuiREDPart2"
        Me.LabChuiREDPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiREDPart2.TabIndex = 49
        Me.LabChuiREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiREDPart1
        '
        Me.LabChuiREDPart1.BackColor = System.Drawing.Color.Black
        Me.LabChuiREDPart1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabChuiREDPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiREDPart1.ForeColor = System.Drawing.Color.White
        Me.LabChuiREDPart1.Location = New System.Drawing.Point(30, 28)
        Me.LabChuiREDPart1.Name = "LabChuiREDPart1"
        Me.LabChuiREDPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiREDPart1.TabIndex = 48
        Me.LabChuiREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiREDPart3
        '
        Me.LabChuiREDPart3.BackColor = System.Drawing.Color.Black
        Me.LabChuiREDPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabChuiREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiREDPart3.ForeColor = System.Drawing.Color.White
        Me.LabChuiREDPart3.Location = New System.Drawing.Point(30, 73)
        Me.LabChuiREDPart3.Name = "LabChuiREDPart3"
        Me.LabChuiREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiREDPart3.TabIndex = 47
        Me.LabChuiREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoREDPart2
        '
        Me.LabShidoREDPart2.BackColor = System.Drawing.Color.Black
        Me.LabShidoREDPart2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoREDPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoREDPart2.ForeColor = System.Drawing.Color.White
        Me.LabShidoREDPart2.Location = New System.Drawing.Point(6, 51)
        Me.LabShidoREDPart2.Name = "LabShidoREDPart2"
        Me.LabShidoREDPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoREDPart2.TabIndex = 43
        Me.LabShidoREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoREDPart1
        '
        Me.LabShidoREDPart1.BackColor = System.Drawing.Color.Black
        Me.LabShidoREDPart1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoREDPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoREDPart1.ForeColor = System.Drawing.Color.White
        Me.LabShidoREDPart1.Location = New System.Drawing.Point(6, 28)
        Me.LabShidoREDPart1.Name = "LabShidoREDPart1"
        Me.LabShidoREDPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoREDPart1.TabIndex = 42
        Me.LabShidoREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoREDPart3
        '
        Me.LabShidoREDPart3.BackColor = System.Drawing.Color.Black
        Me.LabShidoREDPart3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoREDPart3.ForeColor = System.Drawing.Color.White
        Me.LabShidoREDPart3.Location = New System.Drawing.Point(6, 73)
        Me.LabShidoREDPart3.Name = "LabShidoREDPart3"
        Me.LabShidoREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoREDPart3.TabIndex = 41
        Me.LabShidoREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabQuit
        '
        Me.LabQuit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabQuit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabQuit.ForeColor = System.Drawing.Color.LawnGreen
        Me.LabQuit.Location = New System.Drawing.Point(12, 476)
        Me.LabQuit.Name = "LabQuit"
        Me.LabQuit.Size = New System.Drawing.Size(70, 16)
        Me.LabQuit.TabIndex = 174
        Me.LabQuit.Text = "Quit"
        Me.LabQuit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNameRed
        '
        Me.LabNameRed.AutoEllipsis = True
        Me.LabNameRed.BackColor = System.Drawing.Color.Black
        Me.LabNameRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabNameRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNameRed.ForeColor = System.Drawing.Color.Red
        Me.LabNameRed.Location = New System.Drawing.Point(8, 7)
        Me.LabNameRed.Name = "LabNameRed"
        Me.LabNameRed.Size = New System.Drawing.Size(670, 92)
        Me.LabNameRed.TabIndex = 188
        Me.LabNameRed.Text = "DURAND PAUL"
        Me.LabNameRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNoMatch
        '
        Me.LabelNoMatch.BackColor = System.Drawing.Color.Yellow
        Me.LabelNoMatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNoMatch.CausesValidation = False
        Me.LabelNoMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNoMatch.ForeColor = System.Drawing.Color.Navy
        Me.LabelNoMatch.Location = New System.Drawing.Point(18, 342)
        Me.LabelNoMatch.Name = "LabelNoMatch"
        Me.LabelNoMatch.Size = New System.Drawing.Size(58, 36)
        Me.LabelNoMatch.TabIndex = 198
        Me.LabelNoMatch.Text = "33"
        Me.LabelNoMatch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChronoImmobRED
        '
        Me.LabChronoImmobRED.BackColor = System.Drawing.Color.Black
        Me.LabChronoImmobRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoImmobRED.ForeColor = System.Drawing.Color.Red
        Me.LabChronoImmobRED.Location = New System.Drawing.Point(543, 139)
        Me.LabChronoImmobRED.Name = "LabChronoImmobRED"
        Me.LabChronoImmobRED.Size = New System.Drawing.Size(124, 84)
        Me.LabChronoImmobRED.TabIndex = 190
        Me.LabChronoImmobRED.Text = "00"
        Me.LabChronoImmobRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueIP3
        '
        Me.LabTémoinBlueIP3.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinBlueIP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueIP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueIP3.Location = New System.Drawing.Point(904, 421)
        Me.LabTémoinBlueIP3.Name = "LabTémoinBlueIP3"
        Me.LabTémoinBlueIP3.Size = New System.Drawing.Size(107, 41)
        Me.LabTémoinBlueIP3.TabIndex = 179
        Me.LabTémoinBlueIP3.Text = "Part3."
        Me.LabTémoinBlueIP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueIP2
        '
        Me.LabTémoinBlueIP2.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinBlueIP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueIP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueIP2.Location = New System.Drawing.Point(796, 421)
        Me.LabTémoinBlueIP2.Name = "LabTémoinBlueIP2"
        Me.LabTémoinBlueIP2.Size = New System.Drawing.Size(107, 41)
        Me.LabTémoinBlueIP2.TabIndex = 178
        Me.LabTémoinBlueIP2.Text = "Part 2."
        Me.LabTémoinBlueIP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueIP1
        '
        Me.LabTémoinBlueIP1.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinBlueIP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueIP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTémoinBlueIP1.Location = New System.Drawing.Point(688, 421)
        Me.LabTémoinBlueIP1.Name = "LabTémoinBlueIP1"
        Me.LabTémoinBlueIP1.Size = New System.Drawing.Size(107, 41)
        Me.LabTémoinBlueIP1.TabIndex = 177
        Me.LabTémoinBlueIP1.Text = "Part 1."
        Me.LabTémoinBlueIP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedIP2
        '
        Me.LabTémoinRedIP2.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinRedIP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedIP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedIP2.Location = New System.Drawing.Point(796, 305)
        Me.LabTémoinRedIP2.Name = "LabTémoinRedIP2"
        Me.LabTémoinRedIP2.Size = New System.Drawing.Size(107, 41)
        Me.LabTémoinRedIP2.TabIndex = 181
        Me.LabTémoinRedIP2.Text = "Part 2."
        Me.LabTémoinRedIP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedIP3
        '
        Me.LabTémoinRedIP3.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinRedIP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedIP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedIP3.Location = New System.Drawing.Point(904, 305)
        Me.LabTémoinRedIP3.Name = "LabTémoinRedIP3"
        Me.LabTémoinRedIP3.Size = New System.Drawing.Size(107, 41)
        Me.LabTémoinRedIP3.TabIndex = 182
        Me.LabTémoinRedIP3.Text = "Part 3."
        Me.LabTémoinRedIP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedIP1
        '
        Me.LabTémoinRedIP1.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinRedIP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedIP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedIP1.Location = New System.Drawing.Point(688, 305)
        Me.LabTémoinRedIP1.Name = "LabTémoinRedIP1"
        Me.LabTémoinRedIP1.Size = New System.Drawing.Size(107, 41)
        Me.LabTémoinRedIP1.TabIndex = 180
        Me.LabTémoinRedIP1.Text = "Part 1."
        Me.LabTémoinRedIP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChronoMAIN
        '
        Me.LabChronoMAIN.AutoSize = True
        Me.LabChronoMAIN.BackColor = System.Drawing.Color.Black
        Me.LabChronoMAIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabChronoMAIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMAIN.ForeColor = System.Drawing.Color.Yellow
        Me.LabChronoMAIN.Location = New System.Drawing.Point(-34, 270)
        Me.LabChronoMAIN.Name = "LabChronoMAIN"
        Me.LabChronoMAIN.Padding = New System.Windows.Forms.Padding(1)
        Me.LabChronoMAIN.Size = New System.Drawing.Size(492, 230)
        Me.LabChronoMAIN.TabIndex = 196
        Me.LabChronoMAIN.Text = "3:00"
        Me.LabChronoMAIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(193, 322)
        Me.TextBox1.MaxLength = 28
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(392, 20)
        Me.TextBox1.TabIndex = 214
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(104, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(414, 84)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "FRA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.PowderBlue
        Me.Label3.Location = New System.Drawing.Point(106, 588)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(414, 84)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "GBR"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabFinale
        '
        Me.LabFinale.BackColor = System.Drawing.Color.Yellow
        Me.LabFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabFinale.ForeColor = System.Drawing.Color.Red
        Me.LabFinale.Location = New System.Drawing.Point(18, 190)
        Me.LabFinale.Name = "LabFinale"
        Me.LabFinale.Size = New System.Drawing.Size(548, 81)
        Me.LabFinale.TabIndex = 219
        Me.LabFinale.Text = "--- FINALE ---"
        Me.LabFinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabFinale.Visible = False
        '
        'LabBannièreWinner
        '
        Me.LabBannièreWinner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabBannièreWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabBannièreWinner.Location = New System.Drawing.Point(87, 189)
        Me.LabBannièreWinner.Name = "LabBannièreWinner"
        Me.LabBannièreWinner.Size = New System.Drawing.Size(431, 85)
        Me.LabBannièreWinner.TabIndex = 220
        Me.LabBannièreWinner.Text = "BLANC VAINQUEUR !"
        Me.LabBannièreWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(267, 369)
        Me.TextBox2.MaxLength = 28
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 329
        Me.TextBox2.Visible = False
        '
        'LabelOptions
        '
        Me.LabelOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOptions.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.LabelOptions.Location = New System.Drawing.Point(12, 414)
        Me.LabelOptions.Name = "LabelOptions"
        Me.LabelOptions.Size = New System.Drawing.Size(70, 16)
        Me.LabelOptions.TabIndex = 330
        Me.LabelOptions.Text = "Options"
        Me.LabelOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelTeam
        '
        Me.PanelTeam.BackColor = System.Drawing.Color.DimGray
        Me.PanelTeam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTeam.Controls.Add(Me.Lab_Resul_Team)
        Me.PanelTeam.Controls.Add(Me.Pict_FlagWin_Team)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_PTS_B)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_FI_B)
        Me.PanelTeam.Controls.Add(Me.Lab_V)
        Me.PanelTeam.Controls.Add(Me.Lab_FI)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_V_B)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_PTS_R)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_FI_R)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_V_R)
        Me.PanelTeam.Controls.Add(Me.Cbt7)
        Me.PanelTeam.Controls.Add(Me.Cbt6)
        Me.PanelTeam.Controls.Add(Me.Cbt5)
        Me.PanelTeam.Controls.Add(Me.Cbt4)
        Me.PanelTeam.Controls.Add(Me.Cbt3)
        Me.PanelTeam.Controls.Add(Me.Cbt2)
        Me.PanelTeam.Controls.Add(Me.Cbt1)
        Me.PanelTeam.Controls.Add(Me.Lab_PTS)
        Me.PanelTeam.Location = New System.Drawing.Point(18, 192)
        Me.PanelTeam.Name = "PanelTeam"
        Me.PanelTeam.Size = New System.Drawing.Size(457, 81)
        Me.PanelTeam.TabIndex = 332
        '
        'Lab_Resul_Team
        '
        Me.Lab_Resul_Team.BackColor = System.Drawing.Color.White
        Me.Lab_Resul_Team.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Resul_Team.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Resul_Team.ForeColor = System.Drawing.Color.Black
        Me.Lab_Resul_Team.Location = New System.Drawing.Point(221, 58)
        Me.Lab_Resul_Team.Name = "Lab_Resul_Team"
        Me.Lab_Resul_Team.Size = New System.Drawing.Size(160, 16)
        Me.Lab_Resul_Team.TabIndex = 94
        Me.Lab_Resul_Team.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pict_FlagWin_Team
        '
        Me.Pict_FlagWin_Team.BackColor = System.Drawing.Color.LightGreen
        Me.Pict_FlagWin_Team.Image = My.Resources.Resources.FlagsWin2
        Me.Pict_FlagWin_Team.Location = New System.Drawing.Point(389, 20)
        Me.Pict_FlagWin_Team.Name = "Pict_FlagWin_Team"
        Me.Pict_FlagWin_Team.Size = New System.Drawing.Size(58, 39)
        Me.Pict_FlagWin_Team.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_FlagWin_Team.TabIndex = 3
        Me.Pict_FlagWin_Team.TabStop = False
        '
        'Lab_nb_PTS_B
        '
        Me.Lab_nb_PTS_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_PTS_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_PTS_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_PTS_B.Location = New System.Drawing.Point(340, 32)
        Me.Lab_nb_PTS_B.Name = "Lab_nb_PTS_B"
        Me.Lab_nb_PTS_B.Size = New System.Drawing.Size(41, 23)
        Me.Lab_nb_PTS_B.TabIndex = 2
        Me.Lab_nb_PTS_B.Text = "0"
        Me.Lab_nb_PTS_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_FI_B
        '
        Me.Lab_nb_FI_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_FI_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_FI_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_FI_B.Location = New System.Drawing.Point(276, 32)
        Me.Lab_nb_FI_B.Name = "Lab_nb_FI_B"
        Me.Lab_nb_FI_B.Size = New System.Drawing.Size(37, 23)
        Me.Lab_nb_FI_B.TabIndex = 2
        Me.Lab_nb_FI_B.Text = "0"
        Me.Lab_nb_FI_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_V
        '
        Me.Lab_V.BackColor = System.Drawing.Color.DimGray
        Me.Lab_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_V.ForeColor = System.Drawing.Color.Black
        Me.Lab_V.Location = New System.Drawing.Point(203, 16)
        Me.Lab_V.Name = "Lab_V"
        Me.Lab_V.Size = New System.Drawing.Size(18, 22)
        Me.Lab_V.TabIndex = 2
        Me.Lab_V.Text = "V"
        Me.Lab_V.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_FI
        '
        Me.Lab_FI.BackColor = System.Drawing.Color.DimGray
        Me.Lab_FI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_FI.ForeColor = System.Drawing.Color.Black
        Me.Lab_FI.Location = New System.Drawing.Point(252, 17)
        Me.Lab_FI.Name = "Lab_FI"
        Me.Lab_FI.Size = New System.Drawing.Size(21, 22)
        Me.Lab_FI.TabIndex = 2
        Me.Lab_FI.Text = "FI"
        Me.Lab_FI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_nb_V_B
        '
        Me.Lab_nb_V_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_V_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_V_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_V_B.Location = New System.Drawing.Point(223, 31)
        Me.Lab_nb_V_B.Name = "Lab_nb_V_B"
        Me.Lab_nb_V_B.Size = New System.Drawing.Size(28, 23)
        Me.Lab_nb_V_B.TabIndex = 2
        Me.Lab_nb_V_B.Text = "0"
        Me.Lab_nb_V_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_PTS_R
        '
        Me.Lab_nb_PTS_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_PTS_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_PTS_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_PTS_R.Location = New System.Drawing.Point(340, 7)
        Me.Lab_nb_PTS_R.Name = "Lab_nb_PTS_R"
        Me.Lab_nb_PTS_R.Size = New System.Drawing.Size(41, 23)
        Me.Lab_nb_PTS_R.TabIndex = 2
        Me.Lab_nb_PTS_R.Text = "0"
        Me.Lab_nb_PTS_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_FI_R
        '
        Me.Lab_nb_FI_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_FI_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_FI_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_FI_R.Location = New System.Drawing.Point(276, 7)
        Me.Lab_nb_FI_R.Name = "Lab_nb_FI_R"
        Me.Lab_nb_FI_R.Size = New System.Drawing.Size(37, 23)
        Me.Lab_nb_FI_R.TabIndex = 2
        Me.Lab_nb_FI_R.Text = "0"
        Me.Lab_nb_FI_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_V_R
        '
        Me.Lab_nb_V_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_V_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_V_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_V_R.Location = New System.Drawing.Point(223, 6)
        Me.Lab_nb_V_R.Name = "Lab_nb_V_R"
        Me.Lab_nb_V_R.Size = New System.Drawing.Size(28, 23)
        Me.Lab_nb_V_R.TabIndex = 2
        Me.Lab_nb_V_R.Text = "0"
        Me.Lab_nb_V_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt7
        '
        Me.Cbt7.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt7.Location = New System.Drawing.Point(176, 11)
        Me.Cbt7.Name = "Cbt7"
        Me.Cbt7.Size = New System.Drawing.Size(24, 58)
        Me.Cbt7.TabIndex = 2
        Me.Cbt7.Text = "7"
        Me.Cbt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt6
        '
        Me.Cbt6.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt6.Location = New System.Drawing.Point(148, 11)
        Me.Cbt6.Name = "Cbt6"
        Me.Cbt6.Size = New System.Drawing.Size(24, 58)
        Me.Cbt6.TabIndex = 2
        Me.Cbt6.Text = "6"
        Me.Cbt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt5
        '
        Me.Cbt5.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt5.Location = New System.Drawing.Point(120, 11)
        Me.Cbt5.Name = "Cbt5"
        Me.Cbt5.Size = New System.Drawing.Size(24, 58)
        Me.Cbt5.TabIndex = 2
        Me.Cbt5.Text = "5"
        Me.Cbt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt4
        '
        Me.Cbt4.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt4.Location = New System.Drawing.Point(92, 11)
        Me.Cbt4.Name = "Cbt4"
        Me.Cbt4.Size = New System.Drawing.Size(24, 58)
        Me.Cbt4.TabIndex = 2
        Me.Cbt4.Text = "4"
        Me.Cbt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt3
        '
        Me.Cbt3.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt3.Location = New System.Drawing.Point(64, 11)
        Me.Cbt3.Name = "Cbt3"
        Me.Cbt3.Size = New System.Drawing.Size(24, 58)
        Me.Cbt3.TabIndex = 2
        Me.Cbt3.Text = "3"
        Me.Cbt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt2
        '
        Me.Cbt2.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt2.Location = New System.Drawing.Point(36, 11)
        Me.Cbt2.Name = "Cbt2"
        Me.Cbt2.Size = New System.Drawing.Size(24, 58)
        Me.Cbt2.TabIndex = 2
        Me.Cbt2.Text = "2"
        Me.Cbt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt1
        '
        Me.Cbt1.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt1.Location = New System.Drawing.Point(8, 11)
        Me.Cbt1.Name = "Cbt1"
        Me.Cbt1.Size = New System.Drawing.Size(24, 58)
        Me.Cbt1.TabIndex = 2
        Me.Cbt1.Text = "1"
        Me.Cbt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_PTS
        '
        Me.Lab_PTS.BackColor = System.Drawing.Color.DimGray
        Me.Lab_PTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_PTS.ForeColor = System.Drawing.Color.Black
        Me.Lab_PTS.Location = New System.Drawing.Point(316, 17)
        Me.Lab_PTS.Name = "Lab_PTS"
        Me.Lab_PTS.Size = New System.Drawing.Size(23, 22)
        Me.Lab_PTS.TabIndex = 2
        Me.Lab_PTS.Text = "PT"
        Me.Lab_PTS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'But_OK_Team
        '
        Me.But_OK_Team.BackColor = System.Drawing.Color.Black
        Me.But_OK_Team.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.But_OK_Team.ForeColor = System.Drawing.Color.Yellow
        Me.But_OK_Team.Location = New System.Drawing.Point(12, 563)
        Me.But_OK_Team.Name = "But_OK_Team"
        Me.But_OK_Team.Size = New System.Drawing.Size(70, 25)
        Me.But_OK_Team.TabIndex = 2
        Me.But_OK_Team.Text = "Quit"
        Me.But_OK_Team.UseVisualStyleBackColor = False
        '
        'PictureBoxChrono
        '
        Me.PictureBoxChrono.Image = My.Resources.Resources.Chrono
        Me.PictureBoxChrono.Location = New System.Drawing.Point(26, 550)
        Me.PictureBoxChrono.Name = "PictureBoxChrono"
        Me.PictureBoxChrono.Size = New System.Drawing.Size(20, 19)
        Me.PictureBoxChrono.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxChrono.TabIndex = 331
        Me.PictureBoxChrono.TabStop = False
        '
        'PicturePaysRouge
        '
        Me.PicturePaysRouge.BackColor = System.Drawing.Color.White
        Me.PicturePaysRouge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysRouge.Image = My.Resources.Resources.FRA
        Me.PicturePaysRouge.Location = New System.Drawing.Point(12, 112)
        Me.PicturePaysRouge.Name = "PicturePaysRouge"
        Me.PicturePaysRouge.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysRouge.Size = New System.Drawing.Size(100, 62)
        Me.PicturePaysRouge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysRouge.TabIndex = 216
        Me.PicturePaysRouge.TabStop = False
        '
        'PicturePaysBlanc
        '
        Me.PicturePaysBlanc.BackColor = System.Drawing.Color.White
        Me.PicturePaysBlanc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysBlanc.Image = My.Resources.Resources.GBR
        Me.PicturePaysBlanc.Location = New System.Drawing.Point(12, 594)
        Me.PicturePaysBlanc.Name = "PicturePaysBlanc"
        Me.PicturePaysBlanc.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysBlanc.Size = New System.Drawing.Size(100, 62)
        Me.PicturePaysBlanc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysBlanc.TabIndex = 215
        Me.PicturePaysBlanc.TabStop = False
        '
        'PictFLAG
        '
        Me.PictFLAG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictFLAG.Image = CType(resources.GetObject("PictFLAG.Image"), System.Drawing.Image)
        Me.PictFLAG.Location = New System.Drawing.Point(18, 296)
        Me.PictFLAG.Name = "PictFLAG"
        Me.PictFLAG.Size = New System.Drawing.Size(58, 39)
        Me.PictFLAG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictFLAG.TabIndex = 197
        Me.PictFLAG.TabStop = False
        '
        'PictCroixMedRED
        '
        Me.PictCroixMedRED.Image = CType(resources.GetObject("PictCroixMedRED.Image"), System.Drawing.Image)
        Me.PictCroixMedRED.Location = New System.Drawing.Point(58, 185)
        Me.PictCroixMedRED.Name = "PictCroixMedRED"
        Me.PictCroixMedRED.Size = New System.Drawing.Size(23, 23)
        Me.PictCroixMedRED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictCroixMedRED.TabIndex = 192
        Me.PictCroixMedRED.TabStop = False
        Me.PictCroixMedRED.Visible = False
        '
        'PictLogoJJIF
        '
        Me.PictLogoJJIF.Image = CType(resources.GetObject("PictLogoJJIF.Image"), System.Drawing.Image)
        Me.PictLogoJJIF.Location = New System.Drawing.Point(27, 508)
        Me.PictLogoJJIF.Name = "PictLogoJJIF"
        Me.PictLogoJJIF.Size = New System.Drawing.Size(40, 44)
        Me.PictLogoJJIF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictLogoJJIF.TabIndex = 195
        Me.PictLogoJJIF.TabStop = False
        Me.PictLogoJJIF.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1017, 334)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 210
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictCroixMedBLUE
        '
        Me.PictCroixMedBLUE.Image = CType(resources.GetObject("PictCroixMedBLUE.Image"), System.Drawing.Image)
        Me.PictCroixMedBLUE.Location = New System.Drawing.Point(29, 185)
        Me.PictCroixMedBLUE.Name = "PictCroixMedBLUE"
        Me.PictCroixMedBLUE.Size = New System.Drawing.Size(23, 23)
        Me.PictCroixMedBLUE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictCroixMedBLUE.TabIndex = 191
        Me.PictCroixMedBLUE.TabStop = False
        Me.PictCroixMedBLUE.Visible = False
        '
        'Lab_cat_team_show
        '
        Me.Lab_cat_team_show.AutoSize = True
        Me.Lab_cat_team_show.BackColor = System.Drawing.Color.White
        Me.Lab_cat_team_show.Location = New System.Drawing.Point(758, 6)
        Me.Lab_cat_team_show.Name = "Lab_cat_team_show"
        Me.Lab_cat_team_show.Size = New System.Drawing.Size(106, 13)
        Me.Lab_cat_team_show.TabIndex = 333
        Me.Lab_cat_team_show.Text = "Lab_cat_team_show"
        Me.Lab_cat_team_show.Visible = False
        '
        'FormMatchFightingBIS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.Lab_cat_team_show)
        Me.Controls.Add(Me.PanelTeam)
        Me.Controls.Add(Me.LabFinale)
        Me.Controls.Add(Me.But_OK_Team)
        Me.Controls.Add(Me.PictureBoxChrono)
        Me.Controls.Add(Me.LabChronoImmobBLUE)
        Me.Controls.Add(Me.LabChronoImmobRED)
        Me.Controls.Add(Me.LabelOptions)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.LabBannièreWinner)
        Me.Controls.Add(Me.LabBarForeRouge)
        Me.Controls.Add(Me.PicturePaysRouge)
        Me.Controls.Add(Me.PicturePaysBlanc)
        Me.Controls.Add(Me.LabQuit)
        Me.Controls.Add(Me.LabValImmobB)
        Me.Controls.Add(Me.LabAnnule)
        Me.Controls.Add(Me.LabClear)
        Me.Controls.Add(Me.LabelNoMatch)
        Me.Controls.Add(Me.LabChronoMedRED)
        Me.Controls.Add(Me.LabChronoMedBLUE)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.LabBarForeBleu)
        Me.Controls.Add(Me.PictFLAG)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.LabPTSRED)
        Me.Controls.Add(Me.LabValImmobR)
        Me.Controls.Add(Me.LabTémoinBlueChui1)
        Me.Controls.Add(Me.LabTémoinBlueChui2)
        Me.Controls.Add(Me.LabTémoinRedChui1)
        Me.Controls.Add(Me.PictCroixMedRED)
        Me.Controls.Add(Me.PictLogoJJIF)
        Me.Controls.Add(Me.LabPTSBLUE)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabNameBlue)
        Me.Controls.Add(Me.LabTémoinRedChui2)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabNameRed)
        Me.Controls.Add(Me.PictCroixMedBLUE)
        Me.Controls.Add(Me.LabTémoinBlueIP3)
        Me.Controls.Add(Me.LabTémoinBlueIP2)
        Me.Controls.Add(Me.LabTémoinBlueIP1)
        Me.Controls.Add(Me.LabTémoinRedIP2)
        Me.Controls.Add(Me.LabTémoinRedIP3)
        Me.Controls.Add(Me.LabTémoinRedIP1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabChronoMAIN)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabNomCat)
        Me.Controls.Add(Me.LabBarFondBleu)
        Me.Controls.Add(Me.LabBarFondRouge)
        Me.KeyPreview = True
        Me.Name = "FormMatchFightingBIS"
        Me.RightToLeftLayout = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelShidoRED.ResumeLayout(False)
        Me.PanelTeam.ResumeLayout(False)
        CType(Me.Pict_FlagWin_Team, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxChrono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictFLAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictCroixMedRED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictLogoJJIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictCroixMedBLUE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
