Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMatchFighting1024))
        Me.LabNomCat = New System.Windows.Forms.Label
        Me.LabChronoMedRED = New System.Windows.Forms.Label
        Me.LabTémoinBlueChui1 = New System.Windows.Forms.Label
        Me.LabTémoinRedIP2 = New System.Windows.Forms.Label
        Me.LabTémoinBlueChui2 = New System.Windows.Forms.Label
        Me.LabTémoinRedChui1 = New System.Windows.Forms.Label
        Me.LabTémoinRedIP3 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.LabTémoinRedIP1 = New System.Windows.Forms.Label
        Me.LabValImmobR = New System.Windows.Forms.Label
        Me.LabPTSBLUE = New System.Windows.Forms.Label
        Me.LabChronoMedBLUE = New System.Windows.Forms.Label
        Me.LabBarFondBleu = New System.Windows.Forms.Label
        Me.LabChronoMAIN = New System.Windows.Forms.Label
        Me.LabValImmobB = New System.Windows.Forms.Label
        Me.LabFinale = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.LabBarForeRouge = New System.Windows.Forms.Label
        Me.LabBarForeBleu = New System.Windows.Forms.Label
        Me.LabChronoImmobBLUE = New System.Windows.Forms.Label
        Me.LabNameBlue = New System.Windows.Forms.Label
        Me.LabTémoinRedChui2 = New System.Windows.Forms.Label
        Me.LabTémoinBlueIP3 = New System.Windows.Forms.Label
        Me.LabTémoinBlueIP2 = New System.Windows.Forms.Label
        Me.LabBarFondRouge = New System.Windows.Forms.Label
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
        Me.LabClear = New System.Windows.Forms.Label
        Me.LabNameRed = New System.Windows.Forms.Label
        Me.LabelNoMatch = New System.Windows.Forms.Label
        Me.LabChronoImmobRED = New System.Windows.Forms.Label
        Me.LabTémoinBlueIP1 = New System.Windows.Forms.Label
        Me.LabPTSRED = New System.Windows.Forms.Label
        Me.LabBannièreWinner = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.LabAnnule = New System.Windows.Forms.Label
        Me.LabValImmobR2 = New System.Windows.Forms.Label
        Me.LabValImmobB2 = New System.Windows.Forms.Label
        Me.PicturePaysBlanc = New System.Windows.Forms.PictureBox
        Me.PicturePaysRouge = New System.Windows.Forms.PictureBox
        Me.PictCroixMedRED = New System.Windows.Forms.PictureBox
        Me.PictLogoJJIF = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictFLAG = New System.Windows.Forms.PictureBox
        Me.PictCroixMedBLUE = New System.Windows.Forms.PictureBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.LabelOptions = New System.Windows.Forms.Label
        Me.LabQuit = New System.Windows.Forms.Label
        Me.PictureBoxChrono = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelShidoRED.SuspendLayout()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictCroixMedRED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictLogoJJIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictFLAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictCroixMedBLUE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxChrono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabNomCat
        '
        Me.LabNomCat.AutoSize = True
        Me.LabNomCat.BackColor = System.Drawing.Color.Transparent
        Me.LabNomCat.CausesValidation = False
        Me.LabNomCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNomCat.ForeColor = System.Drawing.Color.Yellow
        Me.LabNomCat.Location = New System.Drawing.Point(666, 106)
        Me.LabNomCat.Name = "LabNomCat"
        Me.LabNomCat.Size = New System.Drawing.Size(330, 76)
        Me.LabNomCat.TabIndex = 133
        Me.LabNomCat.Text = "Catégorie"
        Me.LabNomCat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabChronoMedRED
        '
        Me.LabChronoMedRED.BackColor = System.Drawing.Color.White
        Me.LabChronoMedRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMedRED.ForeColor = System.Drawing.Color.Red
        Me.LabChronoMedRED.Location = New System.Drawing.Point(390, 670)
        Me.LabChronoMedRED.Name = "LabChronoMedRED"
        Me.LabChronoMedRED.Size = New System.Drawing.Size(84, 36)
        Me.LabChronoMedRED.TabIndex = 114
        Me.LabChronoMedRED.Text = "2:00"
        Me.LabChronoMedRED.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTémoinBlueChui1
        '
        Me.LabTémoinBlueChui1.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueChui1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueChui1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTémoinBlueChui1.Location = New System.Drawing.Point(44, 104)
        Me.LabTémoinBlueChui1.Name = "LabTémoinBlueChui1"
        Me.LabTémoinBlueChui1.Size = New System.Drawing.Size(162, 32)
        Me.LabTémoinBlueChui1.TabIndex = 102
        Me.LabTémoinBlueChui1.Text = "- - - Penalty - - -"
        Me.LabTémoinBlueChui1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedIP2
        '
        Me.LabTémoinRedIP2.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinRedIP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedIP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedIP2.Location = New System.Drawing.Point(493, 451)
        Me.LabTémoinRedIP2.Name = "LabTémoinRedIP2"
        Me.LabTémoinRedIP2.Size = New System.Drawing.Size(107, 78)
        Me.LabTémoinRedIP2.TabIndex = 100
        Me.LabTémoinRedIP2.Text = "Part 2."
        Me.LabTémoinRedIP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueChui2
        '
        Me.LabTémoinBlueChui2.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueChui2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueChui2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueChui2.Location = New System.Drawing.Point(207, 104)
        Me.LabTémoinBlueChui2.Name = "LabTémoinBlueChui2"
        Me.LabTémoinBlueChui2.Size = New System.Drawing.Size(159, 32)
        Me.LabTémoinBlueChui2.TabIndex = 103
        Me.LabTémoinBlueChui2.Text = "- - - Penalty - - -"
        Me.LabTémoinBlueChui2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedChui1
        '
        Me.LabTémoinRedChui1.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedChui1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedChui1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedChui1.Location = New System.Drawing.Point(385, 529)
        Me.LabTémoinRedChui1.Name = "LabTémoinRedChui1"
        Me.LabTémoinRedChui1.Size = New System.Drawing.Size(164, 32)
        Me.LabTémoinRedChui1.TabIndex = 104
        Me.LabTémoinRedChui1.Text = "- - - Penalty - - -"
        Me.LabTémoinRedChui1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedIP3
        '
        Me.LabTémoinRedIP3.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinRedIP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedIP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedIP3.Location = New System.Drawing.Point(601, 451)
        Me.LabTémoinRedIP3.Name = "LabTémoinRedIP3"
        Me.LabTémoinRedIP3.Size = New System.Drawing.Size(107, 78)
        Me.LabTémoinRedIP3.TabIndex = 101
        Me.LabTémoinRedIP3.Text = "Part 3."
        Me.LabTémoinRedIP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(552, 130)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(145, 40)
        Me.Label46.TabIndex = 128
        Me.Label46.Text = "Osaekomi"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTémoinRedIP1
        '
        Me.LabTémoinRedIP1.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinRedIP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedIP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedIP1.Location = New System.Drawing.Point(385, 451)
        Me.LabTémoinRedIP1.Name = "LabTémoinRedIP1"
        Me.LabTémoinRedIP1.Size = New System.Drawing.Size(107, 78)
        Me.LabTémoinRedIP1.TabIndex = 99
        Me.LabTémoinRedIP1.Text = "Part 1."
        Me.LabTémoinRedIP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabValImmobR
        '
        Me.LabValImmobR.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobR.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobR.ForeColor = System.Drawing.Color.Red
        Me.LabValImmobR.Location = New System.Drawing.Point(578, 165)
        Me.LabValImmobR.Name = "LabValImmobR"
        Me.LabValImmobR.Size = New System.Drawing.Size(72, 33)
        Me.LabValImmobR.TabIndex = 126
        Me.LabValImmobR.Text = "W"
        Me.LabValImmobR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPTSBLUE
        '
        Me.LabPTSBLUE.BackColor = System.Drawing.Color.PowderBlue
        Me.LabPTSBLUE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPTSBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPTSBLUE.ForeColor = System.Drawing.Color.Navy
        Me.LabPTSBLUE.Location = New System.Drawing.Point(43, 208)
        Me.LabPTSBLUE.Name = "LabPTSBLUE"
        Me.LabPTSBLUE.Size = New System.Drawing.Size(323, 240)
        Me.LabPTSBLUE.TabIndex = 94
        Me.LabPTSBLUE.Text = "45"
        Me.LabPTSBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChronoMedBLUE
        '
        Me.LabChronoMedBLUE.BackColor = System.Drawing.Color.White
        Me.LabChronoMedBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMedBLUE.ForeColor = System.Drawing.Color.Navy
        Me.LabChronoMedBLUE.Location = New System.Drawing.Point(274, 670)
        Me.LabChronoMedBLUE.Name = "LabChronoMedBLUE"
        Me.LabChronoMedBLUE.Size = New System.Drawing.Size(84, 36)
        Me.LabChronoMedBLUE.TabIndex = 115
        Me.LabChronoMedBLUE.Text = "2:00"
        Me.LabChronoMedBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabBarFondBleu
        '
        Me.LabBarFondBleu.BackColor = System.Drawing.Color.Red
        Me.LabBarFondBleu.Location = New System.Drawing.Point(303, 498)
        Me.LabBarFondBleu.Name = "LabBarFondBleu"
        Me.LabBarFondBleu.Size = New System.Drawing.Size(416, 20)
        Me.LabBarFondBleu.TabIndex = 124
        '
        'LabChronoMAIN
        '
        Me.LabChronoMAIN.AutoSize = True
        Me.LabChronoMAIN.BackColor = System.Drawing.Color.Black
        Me.LabChronoMAIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 110.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMAIN.ForeColor = System.Drawing.Color.Yellow
        Me.LabChronoMAIN.Location = New System.Drawing.Point(678, 438)
        Me.LabChronoMAIN.Name = "LabChronoMAIN"
        Me.LabChronoMAIN.Size = New System.Drawing.Size(361, 166)
        Me.LabChronoMAIN.TabIndex = 117
        Me.LabChronoMAIN.Text = "3:00"
        Me.LabChronoMAIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabValImmobB
        '
        Me.LabValImmobB.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobB.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabValImmobB.Location = New System.Drawing.Point(83, 528)
        Me.LabValImmobB.Name = "LabValImmobB"
        Me.LabValImmobB.Size = New System.Drawing.Size(72, 33)
        Me.LabValImmobB.TabIndex = 127
        Me.LabValImmobB.Text = "W"
        Me.LabValImmobB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabFinale
        '
        Me.LabFinale.BackColor = System.Drawing.Color.Yellow
        Me.LabFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabFinale.ForeColor = System.Drawing.Color.Red
        Me.LabFinale.Location = New System.Drawing.Point(1, 654)
        Me.LabFinale.Name = "LabFinale"
        Me.LabFinale.Size = New System.Drawing.Size(1012, 72)
        Me.LabFinale.TabIndex = 130
        Me.LabFinale.Text = "--- FINALE ---"
        Me.LabFinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabFinale.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(215, 711)
        Me.TextBox1.MaxLength = 28
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(392, 20)
        Me.TextBox1.TabIndex = 132
        '
        'LabBarForeRouge
        '
        Me.LabBarForeRouge.BackColor = System.Drawing.Color.PowderBlue
        Me.LabBarForeRouge.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabBarForeRouge.Location = New System.Drawing.Point(10, 143)
        Me.LabBarForeRouge.Name = "LabBarForeRouge"
        Me.LabBarForeRouge.Size = New System.Drawing.Size(416, 20)
        Me.LabBarForeRouge.TabIndex = 122
        '
        'LabBarForeBleu
        '
        Me.LabBarForeBleu.BackColor = System.Drawing.Color.PowderBlue
        Me.LabBarForeBleu.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabBarForeBleu.Location = New System.Drawing.Point(303, 498)
        Me.LabBarForeBleu.Name = "LabBarForeBleu"
        Me.LabBarForeBleu.Size = New System.Drawing.Size(240, 20)
        Me.LabBarForeBleu.TabIndex = 125
        '
        'LabChronoImmobBLUE
        '
        Me.LabChronoImmobBLUE.BackColor = System.Drawing.Color.Black
        Me.LabChronoImmobBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoImmobBLUE.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabChronoImmobBLUE.Location = New System.Drawing.Point(178, 467)
        Me.LabChronoImmobBLUE.Name = "LabChronoImmobBLUE"
        Me.LabChronoImmobBLUE.Size = New System.Drawing.Size(124, 84)
        Me.LabChronoImmobBLUE.TabIndex = 108
        Me.LabChronoImmobBLUE.Text = "00"
        Me.LabChronoImmobBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNameBlue
        '
        Me.LabNameBlue.AutoEllipsis = True
        Me.LabNameBlue.BackColor = System.Drawing.Color.RoyalBlue
        Me.LabNameBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabNameBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNameBlue.ForeColor = System.Drawing.Color.White
        Me.LabNameBlue.Location = New System.Drawing.Point(8, 577)
        Me.LabNameBlue.Name = "LabNameBlue"
        Me.LabNameBlue.Size = New System.Drawing.Size(1001, 80)
        Me.LabNameBlue.TabIndex = 106
        Me.LabNameBlue.Text = "NAME "
        Me.LabNameBlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTémoinRedChui2
        '
        Me.LabTémoinRedChui2.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedChui2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedChui2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedChui2.Location = New System.Drawing.Point(549, 529)
        Me.LabTémoinRedChui2.Name = "LabTémoinRedChui2"
        Me.LabTémoinRedChui2.Size = New System.Drawing.Size(159, 32)
        Me.LabTémoinRedChui2.TabIndex = 105
        Me.LabTémoinRedChui2.Text = "- - - Penalty - - -"
        Me.LabTémoinRedChui2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueIP3
        '
        Me.LabTémoinBlueIP3.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinBlueIP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueIP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueIP3.Location = New System.Drawing.Point(259, 135)
        Me.LabTémoinBlueIP3.Name = "LabTémoinBlueIP3"
        Me.LabTémoinBlueIP3.Size = New System.Drawing.Size(107, 70)
        Me.LabTémoinBlueIP3.TabIndex = 98
        Me.LabTémoinBlueIP3.Text = "Part3."
        Me.LabTémoinBlueIP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueIP2
        '
        Me.LabTémoinBlueIP2.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinBlueIP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueIP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueIP2.Location = New System.Drawing.Point(151, 135)
        Me.LabTémoinBlueIP2.Name = "LabTémoinBlueIP2"
        Me.LabTémoinBlueIP2.Size = New System.Drawing.Size(107, 70)
        Me.LabTémoinBlueIP2.TabIndex = 97
        Me.LabTémoinBlueIP2.Text = "Part 2."
        Me.LabTémoinBlueIP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabBarFondRouge
        '
        Me.LabBarFondRouge.BackColor = System.Drawing.Color.Red
        Me.LabBarFondRouge.Location = New System.Drawing.Point(10, 143)
        Me.LabBarFondRouge.Name = "LabBarFondRouge"
        Me.LabBarFondRouge.Size = New System.Drawing.Size(416, 20)
        Me.LabBarFondRouge.TabIndex = 123
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Black
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.PowderBlue
        Me.Label47.Location = New System.Drawing.Point(43, 488)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(136, 40)
        Me.Label47.TabIndex = 129
        Me.Label47.Text = "Osaekomi"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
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
        Me.Panel1.Location = New System.Drawing.Point(832, 186)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(164, 262)
        Me.Panel1.TabIndex = 120
        '
        'Lab2minutes
        '
        Me.Lab2minutes.BackColor = System.Drawing.Color.Yellow
        Me.Lab2minutes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab2minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2minutes.ForeColor = System.Drawing.Color.Black
        Me.Lab2minutes.Location = New System.Drawing.Point(23, 229)
        Me.Lab2minutes.Name = "Lab2minutes"
        Me.Lab2minutes.Size = New System.Drawing.Size(120, 20)
        Me.Lab2minutes.TabIndex = 94
        Me.Lab2minutes.Text = "2 mn"
        Me.Lab2minutes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab2minutes.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.Controls.Add(Me.LabMaskWABLUE)
        Me.Panel3.Controls.Add(Me.LabIppon3PTSBLUEPart3)
        Me.Panel3.Controls.Add(Me.LabIppon2PTSBLUEPart3)
        Me.Panel3.Controls.Add(Me.LabIpponBLUEPart2)
        Me.Panel3.Controls.Add(Me.LabIpponBLUEPart1)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.LabWABLUEPart3)
        Me.Panel3.Controls.Add(Me.LabWABLUEPart2)
        Me.Panel3.Controls.Add(Me.LabWABLUEPart1)
        Me.Panel3.Location = New System.Drawing.Point(86, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(76, 92)
        Me.Panel3.TabIndex = 93
        '
        'LabMaskWABLUE
        '
        Me.LabMaskWABLUE.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabMaskWABLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabMaskWABLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabMaskWABLUE.Location = New System.Drawing.Point(50, 18)
        Me.LabMaskWABLUE.Name = "LabMaskWABLUE"
        Me.LabMaskWABLUE.Size = New System.Drawing.Size(24, 72)
        Me.LabMaskWABLUE.TabIndex = 82
        Me.LabMaskWABLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon3PTSBLUEPart3
        '
        Me.LabIppon3PTSBLUEPart3.BackColor = System.Drawing.Color.Orange
        Me.LabIppon3PTSBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon3PTSBLUEPart3.Location = New System.Drawing.Point(28, 68)
        Me.LabIppon3PTSBLUEPart3.Name = "LabIppon3PTSBLUEPart3"
        Me.LabIppon3PTSBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon3PTSBLUEPart3.TabIndex = 66
        Me.LabIppon3PTSBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon2PTSBLUEPart3
        '
        Me.LabIppon2PTSBLUEPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabIppon2PTSBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon2PTSBLUEPart3.Location = New System.Drawing.Point(4, 68)
        Me.LabIppon2PTSBLUEPart3.Name = "LabIppon2PTSBLUEPart3"
        Me.LabIppon2PTSBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon2PTSBLUEPart3.TabIndex = 65
        Me.LabIppon2PTSBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponBLUEPart2
        '
        Me.LabIpponBLUEPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabIpponBLUEPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponBLUEPart2.Location = New System.Drawing.Point(4, 44)
        Me.LabIpponBLUEPart2.Name = "LabIpponBLUEPart2"
        Me.LabIpponBLUEPart2.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponBLUEPart2.TabIndex = 62
        Me.LabIpponBLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponBLUEPart1
        '
        Me.LabIpponBLUEPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabIpponBLUEPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponBLUEPart1.Location = New System.Drawing.Point(4, 20)
        Me.LabIpponBLUEPart1.Name = "LabIpponBLUEPart1"
        Me.LabIpponBLUEPart1.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponBLUEPart1.TabIndex = 61
        Me.LabIpponBLUEPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 16)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Ippon   WA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWABLUEPart3
        '
        Me.LabWABLUEPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabWABLUEPart3.Location = New System.Drawing.Point(52, 68)
        Me.LabWABLUEPart3.Name = "LabWABLUEPart3"
        Me.LabWABLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabWABLUEPart3.TabIndex = 67
        Me.LabWABLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWABLUEPart2
        '
        Me.LabWABLUEPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabWABLUEPart2.Location = New System.Drawing.Point(52, 44)
        Me.LabWABLUEPart2.Name = "LabWABLUEPart2"
        Me.LabWABLUEPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabWABLUEPart2.TabIndex = 64
        Me.LabWABLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWABLUEPart1
        '
        Me.LabWABLUEPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabWABLUEPart1.Location = New System.Drawing.Point(52, 20)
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
        Me.LabResult.Location = New System.Drawing.Point(23, 229)
        Me.LabResult.Name = "LabResult"
        Me.LabResult.Size = New System.Drawing.Size(120, 20)
        Me.LabResult.TabIndex = 92
        Me.LabResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(145, 94)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 21)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 89
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(5, 94)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 21)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 88
        Me.PictureBox3.TabStop = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label38.Location = New System.Drawing.Point(109, 94)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 21)
        Me.Label38.TabIndex = 87
        '
        'LabelMainChronoStick
        '
        Me.LabelMainChronoStick.BackColor = System.Drawing.Color.Yellow
        Me.LabelMainChronoStick.Location = New System.Drawing.Point(57, 94)
        Me.LabelMainChronoStick.Name = "LabelMainChronoStick"
        Me.LabelMainChronoStick.Size = New System.Drawing.Size(52, 21)
        Me.LabelMainChronoStick.TabIndex = 86
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(5, 94)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 21)
        Me.Label36.TabIndex = 85
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightCoral
        Me.Panel2.Controls.Add(Me.LabMaskWARED)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.LabIppon3PTSREDPart3)
        Me.Panel2.Controls.Add(Me.LabIppon2PTSREDPart3)
        Me.Panel2.Controls.Add(Me.LabIpponREDPart2)
        Me.Panel2.Controls.Add(Me.LabWAREDPart1)
        Me.Panel2.Controls.Add(Me.LabWAREDPart2)
        Me.Panel2.Controls.Add(Me.LabWAREDPart3)
        Me.Panel2.Controls.Add(Me.LabIpponREDPart1)
        Me.Panel2.Location = New System.Drawing.Point(6, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(76, 92)
        Me.Panel2.TabIndex = 83
        '
        'LabMaskWARED
        '
        Me.LabMaskWARED.BackColor = System.Drawing.Color.LightCoral
        Me.LabMaskWARED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabMaskWARED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabMaskWARED.Location = New System.Drawing.Point(50, 18)
        Me.LabMaskWARED.Name = "LabMaskWARED"
        Me.LabMaskWARED.Size = New System.Drawing.Size(24, 72)
        Me.LabMaskWARED.TabIndex = 81
        Me.LabMaskWARED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 16)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Ippon   WA"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon3PTSREDPart3
        '
        Me.LabIppon3PTSREDPart3.BackColor = System.Drawing.Color.Orange
        Me.LabIppon3PTSREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon3PTSREDPart3.Location = New System.Drawing.Point(28, 68)
        Me.LabIppon3PTSREDPart3.Name = "LabIppon3PTSREDPart3"
        Me.LabIppon3PTSREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon3PTSREDPart3.TabIndex = 66
        Me.LabIppon3PTSREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIppon2PTSREDPart3
        '
        Me.LabIppon2PTSREDPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabIppon2PTSREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIppon2PTSREDPart3.Location = New System.Drawing.Point(4, 68)
        Me.LabIppon2PTSREDPart3.Name = "LabIppon2PTSREDPart3"
        Me.LabIppon2PTSREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabIppon2PTSREDPart3.TabIndex = 65
        Me.LabIppon2PTSREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponREDPart2
        '
        Me.LabIpponREDPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabIpponREDPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponREDPart2.Location = New System.Drawing.Point(4, 44)
        Me.LabIpponREDPart2.Name = "LabIpponREDPart2"
        Me.LabIpponREDPart2.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponREDPart2.TabIndex = 64
        Me.LabIpponREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWAREDPart1
        '
        Me.LabWAREDPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabWAREDPart1.Location = New System.Drawing.Point(52, 20)
        Me.LabWAREDPart1.Name = "LabWAREDPart1"
        Me.LabWAREDPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabWAREDPart1.TabIndex = 63
        Me.LabWAREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWAREDPart2
        '
        Me.LabWAREDPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabWAREDPart2.Location = New System.Drawing.Point(52, 44)
        Me.LabWAREDPart2.Name = "LabWAREDPart2"
        Me.LabWAREDPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabWAREDPart2.TabIndex = 62
        Me.LabWAREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWAREDPart3
        '
        Me.LabWAREDPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabWAREDPart3.Location = New System.Drawing.Point(52, 68)
        Me.LabWAREDPart3.Name = "LabWAREDPart3"
        Me.LabWAREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabWAREDPart3.TabIndex = 61
        Me.LabWAREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponREDPart1
        '
        Me.LabIpponREDPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabIpponREDPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponREDPart1.Location = New System.Drawing.Point(4, 20)
        Me.LabIpponREDPart1.Name = "LabIpponREDPart1"
        Me.LabIpponREDPart1.Size = New System.Drawing.Size(44, 20)
        Me.LabIpponREDPart1.TabIndex = 60
        Me.LabIpponREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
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
        Me.Panel4.Location = New System.Drawing.Point(86, 118)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(76, 105)
        Me.Panel4.TabIndex = 82
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 6)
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
        Me.LabDecisionBLUE.ForeColor = System.Drawing.Color.Navy
        Me.LabDecisionBLUE.Location = New System.Drawing.Point(55, 84)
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
        Me.LabForfaitBLUE.ForeColor = System.Drawing.Color.Red
        Me.LabForfaitBLUE.Location = New System.Drawing.Point(55, 68)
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
        Me.LabBlessureBLUE.ForeColor = System.Drawing.Color.Red
        Me.LabBlessureBLUE.Location = New System.Drawing.Point(55, 52)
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
        Me.LabHansokuBLUEdirect.ForeColor = System.Drawing.Color.Red
        Me.LabHansokuBLUEdirect.Location = New System.Drawing.Point(55, 20)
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
        Me.LabHansokuBLUE.ForeColor = System.Drawing.Color.Red
        Me.LabHansokuBLUE.Location = New System.Drawing.Point(55, 36)
        Me.LabHansokuBLUE.Name = "LabHansokuBLUE"
        Me.LabHansokuBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuBLUE.TabIndex = 69
        Me.LabHansokuBLUE.Text = "H"
        Me.LabHansokuBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiBLUEPart3
        '
        Me.LabChuiBLUEPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabChuiBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiBLUEPart3.Location = New System.Drawing.Point(30, 78)
        Me.LabChuiBLUEPart3.Name = "LabChuiBLUEPart3"
        Me.LabChuiBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiBLUEPart3.TabIndex = 55
        Me.LabChuiBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiBLUEPart2
        '
        Me.LabChuiBLUEPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabChuiBLUEPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiBLUEPart2.Location = New System.Drawing.Point(30, 50)
        Me.LabChuiBLUEPart2.Name = "LabChuiBLUEPart2"
        Me.LabChuiBLUEPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiBLUEPart2.TabIndex = 54
        Me.LabChuiBLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiBLUEPart1
        '
        Me.LabChuiBLUEPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabChuiBLUEPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiBLUEPart1.Location = New System.Drawing.Point(30, 21)
        Me.LabChuiBLUEPart1.Name = "LabChuiBLUEPart1"
        Me.LabChuiBLUEPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiBLUEPart1.TabIndex = 53
        Me.LabChuiBLUEPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoBLUEPart3
        '
        Me.LabShidoBLUEPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabShidoBLUEPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoBLUEPart3.Location = New System.Drawing.Point(6, 78)
        Me.LabShidoBLUEPart3.Name = "LabShidoBLUEPart3"
        Me.LabShidoBLUEPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoBLUEPart3.TabIndex = 52
        Me.LabShidoBLUEPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoBLUEPart2
        '
        Me.LabShidoBLUEPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabShidoBLUEPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoBLUEPart2.Location = New System.Drawing.Point(6, 50)
        Me.LabShidoBLUEPart2.Name = "LabShidoBLUEPart2"
        Me.LabShidoBLUEPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoBLUEPart2.TabIndex = 51
        Me.LabShidoBLUEPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoBLUEPart1
        '
        Me.LabShidoBLUEPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabShidoBLUEPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoBLUEPart1.Location = New System.Drawing.Point(6, 21)
        Me.LabShidoBLUEPart1.Name = "LabShidoBLUEPart1"
        Me.LabShidoBLUEPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoBLUEPart1.TabIndex = 50
        Me.LabShidoBLUEPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelShidoRED
        '
        Me.PanelShidoRED.BackColor = System.Drawing.Color.LightCoral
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
        Me.PanelShidoRED.Location = New System.Drawing.Point(6, 118)
        Me.PanelShidoRED.Name = "PanelShidoRED"
        Me.PanelShidoRED.Size = New System.Drawing.Size(76, 105)
        Me.PanelShidoRED.TabIndex = 81
        '
        'LabDecisionRED
        '
        Me.LabDecisionRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabDecisionRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabDecisionRED.ForeColor = System.Drawing.Color.Red
        Me.LabDecisionRED.Location = New System.Drawing.Point(55, 84)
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
        Me.LabForfaitRED.ForeColor = System.Drawing.Color.Navy
        Me.LabForfaitRED.Location = New System.Drawing.Point(55, 68)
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
        Me.LabBlessureRED.ForeColor = System.Drawing.Color.Navy
        Me.LabBlessureRED.Location = New System.Drawing.Point(55, 52)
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
        Me.LabHansokuREDdirect.ForeColor = System.Drawing.Color.Navy
        Me.LabHansokuREDdirect.Location = New System.Drawing.Point(55, 20)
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
        Me.LabHansokuRED.ForeColor = System.Drawing.Color.Navy
        Me.LabHansokuRED.Location = New System.Drawing.Point(55, 36)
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
        Me.Label1.Location = New System.Drawing.Point(6, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "S.  C."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiREDPart2
        '
        Me.LabChuiREDPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabChuiREDPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiREDPart2.Location = New System.Drawing.Point(30, 50)
        Me.LabChuiREDPart2.Name = "LabChuiREDPart2"
        Me.LabChuiREDPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiREDPart2.TabIndex = 49
        Me.LabChuiREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiREDPart1
        '
        Me.LabChuiREDPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabChuiREDPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiREDPart1.Location = New System.Drawing.Point(30, 21)
        Me.LabChuiREDPart1.Name = "LabChuiREDPart1"
        Me.LabChuiREDPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiREDPart1.TabIndex = 48
        Me.LabChuiREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChuiREDPart3
        '
        Me.LabChuiREDPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabChuiREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabChuiREDPart3.Location = New System.Drawing.Point(30, 78)
        Me.LabChuiREDPart3.Name = "LabChuiREDPart3"
        Me.LabChuiREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabChuiREDPart3.TabIndex = 47
        Me.LabChuiREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoREDPart2
        '
        Me.LabShidoREDPart2.BackColor = System.Drawing.Color.PapayaWhip
        Me.LabShidoREDPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoREDPart2.Location = New System.Drawing.Point(6, 50)
        Me.LabShidoREDPart2.Name = "LabShidoREDPart2"
        Me.LabShidoREDPart2.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoREDPart2.TabIndex = 43
        Me.LabShidoREDPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoREDPart1
        '
        Me.LabShidoREDPart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabShidoREDPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoREDPart1.Location = New System.Drawing.Point(6, 21)
        Me.LabShidoREDPart1.Name = "LabShidoREDPart1"
        Me.LabShidoREDPart1.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoREDPart1.TabIndex = 42
        Me.LabShidoREDPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoREDPart3
        '
        Me.LabShidoREDPart3.BackColor = System.Drawing.Color.Khaki
        Me.LabShidoREDPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoREDPart3.Location = New System.Drawing.Point(6, 78)
        Me.LabShidoREDPart3.Name = "LabShidoREDPart3"
        Me.LabShidoREDPart3.Size = New System.Drawing.Size(20, 20)
        Me.LabShidoREDPart3.TabIndex = 41
        Me.LabShidoREDPart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabClear
        '
        Me.LabClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClear.ForeColor = System.Drawing.Color.Yellow
        Me.LabClear.Location = New System.Drawing.Point(743, 349)
        Me.LabClear.Name = "LabClear"
        Me.LabClear.Size = New System.Drawing.Size(60, 16)
        Me.LabClear.TabIndex = 91
        Me.LabClear.Text = "Clear"
        Me.LabClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNameRed
        '
        Me.LabNameRed.AutoEllipsis = True
        Me.LabNameRed.BackColor = System.Drawing.Color.LightCoral
        Me.LabNameRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabNameRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNameRed.ForeColor = System.Drawing.Color.White
        Me.LabNameRed.Location = New System.Drawing.Point(6, 11)
        Me.LabNameRed.Name = "LabNameRed"
        Me.LabNameRed.Size = New System.Drawing.Size(1001, 80)
        Me.LabNameRed.TabIndex = 107
        Me.LabNameRed.Text = "NAME12345678901234567890"
        Me.LabNameRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNoMatch
        '
        Me.LabelNoMatch.BackColor = System.Drawing.Color.Yellow
        Me.LabelNoMatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNoMatch.CausesValidation = False
        Me.LabelNoMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNoMatch.ForeColor = System.Drawing.Color.Navy
        Me.LabelNoMatch.Location = New System.Drawing.Point(747, 243)
        Me.LabelNoMatch.Name = "LabelNoMatch"
        Me.LabelNoMatch.Size = New System.Drawing.Size(53, 36)
        Me.LabelNoMatch.TabIndex = 119
        Me.LabelNoMatch.Text = "33"
        Me.LabelNoMatch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChronoImmobRED
        '
        Me.LabChronoImmobRED.BackColor = System.Drawing.Color.Black
        Me.LabChronoImmobRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoImmobRED.ForeColor = System.Drawing.Color.Red
        Me.LabChronoImmobRED.Location = New System.Drawing.Point(428, 111)
        Me.LabChronoImmobRED.Name = "LabChronoImmobRED"
        Me.LabChronoImmobRED.Size = New System.Drawing.Size(124, 84)
        Me.LabChronoImmobRED.TabIndex = 109
        Me.LabChronoImmobRED.Text = "00"
        Me.LabChronoImmobRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueIP1
        '
        Me.LabTémoinBlueIP1.BackColor = System.Drawing.Color.Chartreuse
        Me.LabTémoinBlueIP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueIP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTémoinBlueIP1.Location = New System.Drawing.Point(43, 135)
        Me.LabTémoinBlueIP1.Name = "LabTémoinBlueIP1"
        Me.LabTémoinBlueIP1.Size = New System.Drawing.Size(107, 70)
        Me.LabTémoinBlueIP1.TabIndex = 96
        Me.LabTémoinBlueIP1.Text = "Part 1."
        Me.LabTémoinBlueIP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPTSRED
        '
        Me.LabPTSRED.BackColor = System.Drawing.Color.Pink
        Me.LabPTSRED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPTSRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPTSRED.ForeColor = System.Drawing.Color.Red
        Me.LabPTSRED.Location = New System.Drawing.Point(386, 208)
        Me.LabPTSRED.Name = "LabPTSRED"
        Me.LabPTSRED.Size = New System.Drawing.Size(323, 240)
        Me.LabPTSRED.TabIndex = 95
        Me.LabPTSRED.Text = "45"
        Me.LabPTSRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabBannièreWinner
        '
        Me.LabBannièreWinner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabBannièreWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabBannièreWinner.Location = New System.Drawing.Point(1, 653)
        Me.LabBannièreWinner.Name = "LabBannièreWinner"
        Me.LabBannièreWinner.Size = New System.Drawing.Size(1014, 76)
        Me.LabBannièreWinner.TabIndex = 121
        Me.LabBannièreWinner.Text = "BLANC VAINQUEUR !"
        Me.LabBannièreWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Yellow
        Me.Label52.Location = New System.Drawing.Point(738, 321)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 24)
        Me.Label52.TabIndex = 172
        Me.Label52.Text = ">S<"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabAnnule
        '
        Me.LabAnnule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabAnnule.ForeColor = System.Drawing.Color.Red
        Me.LabAnnule.Location = New System.Drawing.Point(714, 370)
        Me.LabAnnule.Name = "LabAnnule"
        Me.LabAnnule.Size = New System.Drawing.Size(118, 16)
        Me.LabAnnule.TabIndex = 173
        Me.LabAnnule.Text = "Annule"
        Me.LabAnnule.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabValImmobR2
        '
        Me.LabValImmobR2.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobR2.ForeColor = System.Drawing.Color.Red
        Me.LabValImmobR2.Location = New System.Drawing.Point(497, 91)
        Me.LabValImmobR2.Name = "LabValImmobR2"
        Me.LabValImmobR2.Size = New System.Drawing.Size(52, 28)
        Me.LabValImmobR2.TabIndex = 126
        Me.LabValImmobR2.Text = "WA"
        Me.LabValImmobR2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabValImmobB2
        '
        Me.LabValImmobB2.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobB2.ForeColor = System.Drawing.Color.PowderBlue
        Me.LabValImmobB2.Location = New System.Drawing.Point(543, 90)
        Me.LabValImmobB2.Name = "LabValImmobB2"
        Me.LabValImmobB2.Size = New System.Drawing.Size(52, 28)
        Me.LabValImmobB2.TabIndex = 127
        Me.LabValImmobB2.Text = "WA"
        Me.LabValImmobB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicturePaysBlanc
        '
        Me.PicturePaysBlanc.BackColor = System.Drawing.Color.White
        Me.PicturePaysBlanc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysBlanc.Image = Global.DortaTro.My.Resources.Resources.FRA
        Me.PicturePaysBlanc.Location = New System.Drawing.Point(892, 577)
        Me.PicturePaysBlanc.Name = "PicturePaysBlanc"
        Me.PicturePaysBlanc.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysBlanc.Size = New System.Drawing.Size(117, 80)
        Me.PicturePaysBlanc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysBlanc.TabIndex = 177
        Me.PicturePaysBlanc.TabStop = False
        '
        'PicturePaysRouge
        '
        Me.PicturePaysRouge.BackColor = System.Drawing.Color.White
        Me.PicturePaysRouge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysRouge.Image = Global.DortaTro.My.Resources.Resources.FRA
        Me.PicturePaysRouge.Location = New System.Drawing.Point(892, 11)
        Me.PicturePaysRouge.Name = "PicturePaysRouge"
        Me.PicturePaysRouge.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysRouge.Size = New System.Drawing.Size(117, 80)
        Me.PicturePaysRouge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysRouge.TabIndex = 176
        Me.PicturePaysRouge.TabStop = False
        '
        'PictCroixMedRED
        '
        Me.PictCroixMedRED.Image = CType(resources.GetObject("PictCroixMedRED.Image"), System.Drawing.Image)
        Me.PictCroixMedRED.Location = New System.Drawing.Point(479, 678)
        Me.PictCroixMedRED.Name = "PictCroixMedRED"
        Me.PictCroixMedRED.Size = New System.Drawing.Size(23, 23)
        Me.PictCroixMedRED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictCroixMedRED.TabIndex = 113
        Me.PictCroixMedRED.TabStop = False
        '
        'PictLogoJJIF
        '
        Me.PictLogoJJIF.Image = CType(resources.GetObject("PictLogoJJIF.Image"), System.Drawing.Image)
        Me.PictLogoJJIF.Location = New System.Drawing.Point(727, 206)
        Me.PictLogoJJIF.Name = "PictLogoJJIF"
        Me.PictLogoJJIF.Size = New System.Drawing.Size(92, 35)
        Me.PictLogoJJIF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictLogoJJIF.TabIndex = 116
        Me.PictLogoJJIF.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(753, 281)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 131
        Me.PictureBox1.TabStop = False
        '
        'PictFLAG
        '
        Me.PictFLAG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictFLAG.Image = CType(resources.GetObject("PictFLAG.Image"), System.Drawing.Image)
        Me.PictFLAG.Location = New System.Drawing.Point(753, 295)
        Me.PictFLAG.Name = "PictFLAG"
        Me.PictFLAG.Size = New System.Drawing.Size(40, 26)
        Me.PictFLAG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictFLAG.TabIndex = 118
        Me.PictFLAG.TabStop = False
        '
        'PictCroixMedBLUE
        '
        Me.PictCroixMedBLUE.Image = CType(resources.GetObject("PictCroixMedBLUE.Image"), System.Drawing.Image)
        Me.PictCroixMedBLUE.Location = New System.Drawing.Point(246, 678)
        Me.PictCroixMedBLUE.Name = "PictCroixMedBLUE"
        Me.PictCroixMedBLUE.Size = New System.Drawing.Size(23, 23)
        Me.PictCroixMedBLUE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictCroixMedBLUE.TabIndex = 112
        Me.PictCroixMedBLUE.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(798, 163)
        Me.TextBox2.MaxLength = 28
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 328
        Me.TextBox2.Visible = False
        '
        'LabelOptions
        '
        Me.LabelOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOptions.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.LabelOptions.Location = New System.Drawing.Point(738, 390)
        Me.LabelOptions.Name = "LabelOptions"
        Me.LabelOptions.Size = New System.Drawing.Size(70, 16)
        Me.LabelOptions.TabIndex = 331
        Me.LabelOptions.Text = "Options"
        Me.LabelOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabQuit
        '
        Me.LabQuit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabQuit.ForeColor = System.Drawing.Color.LawnGreen
        Me.LabQuit.Location = New System.Drawing.Point(727, 410)
        Me.LabQuit.Name = "LabQuit"
        Me.LabQuit.Size = New System.Drawing.Size(92, 16)
        Me.LabQuit.TabIndex = 332
        Me.LabQuit.Text = "Quit"
        Me.LabQuit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxChrono
        '
        Me.PictureBoxChrono.Image = Global.DortaTro.My.Resources.Resources.Chrono
        Me.PictureBoxChrono.Location = New System.Drawing.Point(13, 321)
        Me.PictureBoxChrono.Name = "PictureBoxChrono"
        Me.PictureBoxChrono.Size = New System.Drawing.Size(20, 19)
        Me.PictureBoxChrono.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxChrono.TabIndex = 333
        Me.PictureBoxChrono.TabStop = False
        '
        'FormMatchFighting1024
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1016, 724)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBoxChrono)
        Me.Controls.Add(Me.LabQuit)
        Me.Controls.Add(Me.LabelOptions)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.PicturePaysBlanc)
        Me.Controls.Add(Me.PicturePaysRouge)
        Me.Controls.Add(Me.LabValImmobB2)
        Me.Controls.Add(Me.LabValImmobB)
        Me.Controls.Add(Me.LabFinale)
        Me.Controls.Add(Me.LabAnnule)
        Me.Controls.Add(Me.LabClear)
        Me.Controls.Add(Me.LabNomCat)
        Me.Controls.Add(Me.LabChronoMedRED)
        Me.Controls.Add(Me.LabChronoMedBLUE)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.LabBarForeBleu)
        Me.Controls.Add(Me.LabBarFondBleu)
        Me.Controls.Add(Me.LabBarForeRouge)
        Me.Controls.Add(Me.LabBarFondRouge)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.LabPTSRED)
        Me.Controls.Add(Me.LabValImmobR2)
        Me.Controls.Add(Me.LabValImmobR)
        Me.Controls.Add(Me.LabTémoinBlueChui1)
        Me.Controls.Add(Me.LabTémoinBlueChui2)
        Me.Controls.Add(Me.LabTémoinRedChui1)
        Me.Controls.Add(Me.PictCroixMedRED)
        Me.Controls.Add(Me.PictLogoJJIF)
        Me.Controls.Add(Me.LabPTSBLUE)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictFLAG)
        Me.Controls.Add(Me.LabChronoImmobBLUE)
        Me.Controls.Add(Me.LabNameBlue)
        Me.Controls.Add(Me.LabTémoinRedChui2)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabNameRed)
        Me.Controls.Add(Me.LabelNoMatch)
        Me.Controls.Add(Me.PictCroixMedBLUE)
        Me.Controls.Add(Me.LabChronoImmobRED)
        Me.Controls.Add(Me.LabBannièreWinner)
        Me.Controls.Add(Me.LabTémoinBlueIP3)
        Me.Controls.Add(Me.LabTémoinBlueIP2)
        Me.Controls.Add(Me.LabTémoinBlueIP1)
        Me.Controls.Add(Me.LabTémoinRedIP2)
        Me.Controls.Add(Me.LabTémoinRedIP3)
        Me.Controls.Add(Me.LabTémoinRedIP1)
        Me.Controls.Add(Me.LabChronoMAIN)
        Me.KeyPreview = True
        Me.Name = "FormMatchFighting1024"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelShidoRED.ResumeLayout(False)
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictCroixMedRED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictLogoJJIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictFLAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictCroixMedBLUE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxChrono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
