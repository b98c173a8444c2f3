Partial Class FormMatchNewaza1024
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMatchNewaza1024))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.LabFinale = New System.Windows.Forms.Label
        Me.LabPTSRED = New System.Windows.Forms.Label
        Me.LabValImmobR = New System.Windows.Forms.Label
        Me.LabNomCat = New System.Windows.Forms.Label
        Me.LabChronoMedRED = New System.Windows.Forms.Label
        Me.LabTémoinBlueShido1 = New System.Windows.Forms.Label
        Me.LabTémoinBlueShido2 = New System.Windows.Forms.Label
        Me.LabTémoinRedShido1 = New System.Windows.Forms.Label
        Me.LabPTSBLUE = New System.Windows.Forms.Label
        Me.LabChronoMedBLUE = New System.Windows.Forms.Label
        Me.LabChronoMAIN = New System.Windows.Forms.Label
        Me.LabNameRed = New System.Windows.Forms.Label
        Me.LabelNoMatch = New System.Windows.Forms.Label
        Me.LabBannièreWinner = New System.Windows.Forms.Label
        Me.LabValImmobB = New System.Windows.Forms.Label
        Me.LabNameBlue = New System.Windows.Forms.Label
        Me.LabTémoinRedShido2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabPts5Blue = New System.Windows.Forms.Label
        Me.LabPts4Blue = New System.Windows.Forms.Label
        Me.LabPts3Blue = New System.Windows.Forms.Label
        Me.LabPts2Blue = New System.Windows.Forms.Label
        Me.LabPts1Blue = New System.Windows.Forms.Label
        Me.LabPtsAVRed = New System.Windows.Forms.Label
        Me.LabPts1Red = New System.Windows.Forms.Label
        Me.LabPts2Red = New System.Windows.Forms.Label
        Me.LabPts3Red = New System.Windows.Forms.Label
        Me.LabPts4Red = New System.Windows.Forms.Label
        Me.LabPts5Red = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.LabarreAVBlue = New System.Windows.Forms.Label
        Me.LabarreAVRed = New System.Windows.Forms.Label
        Me.LabIpponRed = New System.Windows.Forms.Label
        Me.LabIpponBlue = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabResult = New System.Windows.Forms.Label
        Me.LabClear = New System.Windows.Forms.Label
        Me.LabQuit = New System.Windows.Forms.Label
        Me.LabIndicNBAVBlue = New System.Windows.Forms.Label
        Me.LabIndicNBAVRed = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LabTémoinBlueShido3 = New System.Windows.Forms.Label
        Me.LabTémoinBlueShido4 = New System.Windows.Forms.Label
        Me.LabTémoinRedShido3 = New System.Windows.Forms.Label
        Me.LabTémoinRedShido4 = New System.Windows.Forms.Label
        Me.LabShidoBluePanel = New System.Windows.Forms.Label
        Me.LabShidoRedPanel = New System.Windows.Forms.Label
        Me.TimerMain = New System.Windows.Forms.Timer(Me.components)
        Me.TimerMédicBlue = New System.Windows.Forms.Timer(Me.components)
        Me.TimerMédicRed = New System.Windows.Forms.Timer(Me.components)
        Me.LabForfaitRED = New System.Windows.Forms.Label
        Me.LabHansokuREDdirect = New System.Windows.Forms.Label
        Me.LabHansokuRED = New System.Windows.Forms.Label
        Me.LabForfaitBLUE = New System.Windows.Forms.Label
        Me.LabHansokuBLUEdirect = New System.Windows.Forms.Label
        Me.LabHansokuBLUE = New System.Windows.Forms.Label
        Me.LabValIpBlue = New System.Windows.Forms.Label
        Me.LabValIpRed = New System.Windows.Forms.Label
        Me.TexteDéfileTexteFinales = New System.Windows.Forms.Timer(Me.components)
        Me.LabelMainChronoStick = New System.Windows.Forms.Label
        Me.LabAvantageBIGROUGE = New System.Windows.Forms.Label
        Me.LabAvantageBIGBLEU = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.LabAnnule = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.LabelEXTrouge = New System.Windows.Forms.Label
        Me.LabelEXTblanc = New System.Windows.Forms.Label
        Me.PictChronoMainTémoin = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictCroixMedRED = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PicturePaysBlanc = New System.Windows.Forms.PictureBox
        Me.PicturePaysRouge = New System.Windows.Forms.PictureBox
        Me.PictLogoJJIF = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictFLAG = New System.Windows.Forms.PictureBox
        Me.PictCroixMedBLUE = New System.Windows.Forms.PictureBox
        Me.PanelTeam = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lab_Resul_Team = New System.Windows.Forms.Label
        Me.Pict_FlagWin_Team = New System.Windows.Forms.PictureBox
        Me.Lab_nb_PTS_B = New System.Windows.Forms.Label
        Me.Lab_V = New System.Windows.Forms.Label
        Me.Lab_nb_V_B = New System.Windows.Forms.Label
        Me.Lab_nb_PTS_R = New System.Windows.Forms.Label
        Me.Lab_nb_V_R = New System.Windows.Forms.Label
        Me.Cbt7 = New System.Windows.Forms.Label
        Me.Cbt6 = New System.Windows.Forms.Label
        Me.Cbt5 = New System.Windows.Forms.Label
        Me.Cbt4 = New System.Windows.Forms.Label
        Me.Cbt3 = New System.Windows.Forms.Label
        Me.Cbt2 = New System.Windows.Forms.Label
        Me.Cbt1 = New System.Windows.Forms.Label
        Me.Lab_PTS = New System.Windows.Forms.Label
        Me.Lab_cat_team_show = New System.Windows.Forms.Label
        Me.PictureCartonB = New System.Windows.Forms.PictureBox
        Me.PictureCartonR = New System.Windows.Forms.PictureBox
        Me.LabDécBLUE = New System.Windows.Forms.Label
        Me.LabDécRED = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabPtsAVBlue = New System.Windows.Forms.Label
        CType(Me.PictChronoMainTémoin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictCroixMedRED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictLogoJJIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictFLAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictCroixMedBLUE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTeam.SuspendLayout()
        CType(Me.Pict_FlagWin_Team, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureCartonB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureCartonR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(279, 465)
        Me.TextBox1.MaxLength = 28
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(392, 20)
        Me.TextBox1.TabIndex = 172
        '
        'LabFinale
        '
        Me.LabFinale.BackColor = System.Drawing.Color.Yellow
        Me.LabFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabFinale.ForeColor = System.Drawing.Color.Red
        Me.LabFinale.Location = New System.Drawing.Point(131, 387)
        Me.LabFinale.Name = "LabFinale"
        Me.LabFinale.Size = New System.Drawing.Size(688, 72)
        Me.LabFinale.TabIndex = 170
        Me.LabFinale.Text = "--- FINALE ---"
        Me.LabFinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabFinale.Visible = False
        '
        'LabPTSRED
        '
        Me.LabPTSRED.BackColor = System.Drawing.Color.Pink
        Me.LabPTSRED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPTSRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 180.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPTSRED.ForeColor = System.Drawing.Color.Red
        Me.LabPTSRED.Location = New System.Drawing.Point(479, 187)
        Me.LabPTSRED.Name = "LabPTSRED"
        Me.LabPTSRED.Size = New System.Drawing.Size(340, 272)
        Me.LabPTSRED.TabIndex = 135
        Me.LabPTSRED.Text = "45"
        Me.LabPTSRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabValImmobR
        '
        Me.LabValImmobR.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobR.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobR.Location = New System.Drawing.Point(597, 179)
        Me.LabValImmobR.Name = "LabValImmobR"
        Me.LabValImmobR.Size = New System.Drawing.Size(28, 10)
        Me.LabValImmobR.TabIndex = 166
        Me.LabValImmobR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNomCat
        '
        Me.LabNomCat.AutoSize = True
        Me.LabNomCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNomCat.ForeColor = System.Drawing.Color.Yellow
        Me.LabNomCat.Location = New System.Drawing.Point(266, -8)
        Me.LabNomCat.Name = "LabNomCat"
        Me.LabNomCat.Size = New System.Drawing.Size(330, 76)
        Me.LabNomCat.TabIndex = 173
        Me.LabNomCat.Text = "Catégorie"
        Me.LabNomCat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabChronoMedRED
        '
        Me.LabChronoMedRED.AutoSize = True
        Me.LabChronoMedRED.BackColor = System.Drawing.Color.LightCoral
        Me.LabChronoMedRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMedRED.ForeColor = System.Drawing.Color.Red
        Me.LabChronoMedRED.Location = New System.Drawing.Point(910, 392)
        Me.LabChronoMedRED.Name = "LabChronoMedRED"
        Me.LabChronoMedRED.Size = New System.Drawing.Size(83, 39)
        Me.LabChronoMedRED.TabIndex = 154
        Me.LabChronoMedRED.Text = "2:00"
        Me.LabChronoMedRED.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTémoinBlueShido1
        '
        Me.LabTémoinBlueShido1.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueShido1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueShido1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTémoinBlueShido1.Location = New System.Drawing.Point(132, 156)
        Me.LabTémoinBlueShido1.Name = "LabTémoinBlueShido1"
        Me.LabTémoinBlueShido1.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinBlueShido1.TabIndex = 142
        Me.LabTémoinBlueShido1.Text = "Penalty"
        Me.LabTémoinBlueShido1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueShido2
        '
        Me.LabTémoinBlueShido2.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueShido2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueShido2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueShido2.Location = New System.Drawing.Point(218, 156)
        Me.LabTémoinBlueShido2.Name = "LabTémoinBlueShido2"
        Me.LabTémoinBlueShido2.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinBlueShido2.TabIndex = 143
        Me.LabTémoinBlueShido2.Text = "Penalty"
        Me.LabTémoinBlueShido2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedShido1
        '
        Me.LabTémoinRedShido1.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedShido1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedShido1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedShido1.Location = New System.Drawing.Point(479, 459)
        Me.LabTémoinRedShido1.Name = "LabTémoinRedShido1"
        Me.LabTémoinRedShido1.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinRedShido1.TabIndex = 144
        Me.LabTémoinRedShido1.Text = "Penalty"
        Me.LabTémoinRedShido1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPTSBLUE
        '
        Me.LabPTSBLUE.BackColor = System.Drawing.Color.White
        Me.LabPTSBLUE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPTSBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 180.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPTSBLUE.ForeColor = System.Drawing.Color.Black
        Me.LabPTSBLUE.Location = New System.Drawing.Point(131, 187)
        Me.LabPTSBLUE.Name = "LabPTSBLUE"
        Me.LabPTSBLUE.Size = New System.Drawing.Size(340, 272)
        Me.LabPTSBLUE.TabIndex = 134
        Me.LabPTSBLUE.Text = "45"
        Me.LabPTSBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabChronoMedBLUE
        '
        Me.LabChronoMedBLUE.AutoSize = True
        Me.LabChronoMedBLUE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabChronoMedBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMedBLUE.ForeColor = System.Drawing.Color.Black
        Me.LabChronoMedBLUE.Location = New System.Drawing.Point(837, 392)
        Me.LabChronoMedBLUE.Name = "LabChronoMedBLUE"
        Me.LabChronoMedBLUE.Size = New System.Drawing.Size(83, 39)
        Me.LabChronoMedBLUE.TabIndex = 155
        Me.LabChronoMedBLUE.Text = "2:00"
        Me.LabChronoMedBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabChronoMAIN
        '
        Me.LabChronoMAIN.AutoSize = True
        Me.LabChronoMAIN.BackColor = System.Drawing.Color.Black
        Me.LabChronoMAIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 140.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabChronoMAIN.ForeColor = System.Drawing.Color.Yellow
        Me.LabChronoMAIN.Location = New System.Drawing.Point(203, 557)
        Me.LabChronoMAIN.Name = "LabChronoMAIN"
        Me.LabChronoMAIN.Size = New System.Drawing.Size(457, 211)
        Me.LabChronoMAIN.TabIndex = 157
        Me.LabChronoMAIN.Text = "3:00"
        Me.LabChronoMAIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabNameRed
        '
        Me.LabNameRed.AutoEllipsis = True
        Me.LabNameRed.BackColor = System.Drawing.Color.Pink
        Me.LabNameRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabNameRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.LabNameRed.ForeColor = System.Drawing.Color.Red
        Me.LabNameRed.Location = New System.Drawing.Point(131, 71)
        Me.LabNameRed.Name = "LabNameRed"
        Me.LabNameRed.Size = New System.Drawing.Size(878, 80)
        Me.LabNameRed.TabIndex = 147
        Me.LabNameRed.Text = "NAME "
        Me.LabNameRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNoMatch
        '
        Me.LabelNoMatch.BackColor = System.Drawing.Color.Yellow
        Me.LabelNoMatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNoMatch.CausesValidation = False
        Me.LabelNoMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNoMatch.ForeColor = System.Drawing.Color.Navy
        Me.LabelNoMatch.Location = New System.Drawing.Point(879, 624)
        Me.LabelNoMatch.Name = "LabelNoMatch"
        Me.LabelNoMatch.Size = New System.Drawing.Size(65, 36)
        Me.LabelNoMatch.TabIndex = 159
        Me.LabelNoMatch.Text = "33"
        Me.LabelNoMatch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabBannièreWinner
        '
        Me.LabBannièreWinner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabBannièreWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabBannièreWinner.Location = New System.Drawing.Point(132, 387)
        Me.LabBannièreWinner.Name = "LabBannièreWinner"
        Me.LabBannièreWinner.Size = New System.Drawing.Size(687, 72)
        Me.LabBannièreWinner.TabIndex = 161
        Me.LabBannièreWinner.Text = "BLANC VAINQUEUR !"
        Me.LabBannièreWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabBannièreWinner.Visible = False
        '
        'LabValImmobB
        '
        Me.LabValImmobB.BackColor = System.Drawing.Color.Transparent
        Me.LabValImmobB.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabValImmobB.Location = New System.Drawing.Point(332, 451)
        Me.LabValImmobB.Name = "LabValImmobB"
        Me.LabValImmobB.Size = New System.Drawing.Size(28, 23)
        Me.LabValImmobB.TabIndex = 167
        Me.LabValImmobB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNameBlue
        '
        Me.LabNameBlue.AutoEllipsis = True
        Me.LabNameBlue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabNameBlue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabNameBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNameBlue.ForeColor = System.Drawing.Color.Black
        Me.LabNameBlue.Location = New System.Drawing.Point(131, 494)
        Me.LabNameBlue.Name = "LabNameBlue"
        Me.LabNameBlue.Size = New System.Drawing.Size(879, 80)
        Me.LabNameBlue.TabIndex = 146
        Me.LabNameBlue.Text = "NAME "
        Me.LabNameBlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTémoinRedShido2
        '
        Me.LabTémoinRedShido2.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedShido2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedShido2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedShido2.Location = New System.Drawing.Point(564, 459)
        Me.LabTémoinRedShido2.Name = "LabTémoinRedShido2"
        Me.LabTémoinRedShido2.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinRedShido2.TabIndex = 145
        Me.LabTémoinRedShido2.Text = "Penalty"
        Me.LabTémoinRedShido2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(847, 249)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 174
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts5Blue
        '
        Me.LabPts5Blue.BackColor = System.Drawing.Color.Violet
        Me.LabPts5Blue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts5Blue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPts5Blue.Location = New System.Drawing.Point(850, 218)
        Me.LabPts5Blue.Name = "LabPts5Blue"
        Me.LabPts5Blue.Size = New System.Drawing.Size(43, 23)
        Me.LabPts5Blue.TabIndex = 175
        Me.LabPts5Blue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts4Blue
        '
        Me.LabPts4Blue.BackColor = System.Drawing.Color.Silver
        Me.LabPts4Blue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts4Blue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts4Blue.Location = New System.Drawing.Point(850, 240)
        Me.LabPts4Blue.Name = "LabPts4Blue"
        Me.LabPts4Blue.Size = New System.Drawing.Size(43, 23)
        Me.LabPts4Blue.TabIndex = 176
        Me.LabPts4Blue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts3Blue
        '
        Me.LabPts3Blue.BackColor = System.Drawing.Color.DarkOrange
        Me.LabPts3Blue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts3Blue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts3Blue.Location = New System.Drawing.Point(850, 262)
        Me.LabPts3Blue.Name = "LabPts3Blue"
        Me.LabPts3Blue.Size = New System.Drawing.Size(43, 23)
        Me.LabPts3Blue.TabIndex = 177
        Me.LabPts3Blue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts2Blue
        '
        Me.LabPts2Blue.BackColor = System.Drawing.Color.Yellow
        Me.LabPts2Blue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts2Blue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts2Blue.Location = New System.Drawing.Point(850, 284)
        Me.LabPts2Blue.Name = "LabPts2Blue"
        Me.LabPts2Blue.Size = New System.Drawing.Size(43, 23)
        Me.LabPts2Blue.TabIndex = 178
        Me.LabPts2Blue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts1Blue
        '
        Me.LabPts1Blue.BackColor = System.Drawing.Color.White
        Me.LabPts1Blue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts1Blue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts1Blue.Location = New System.Drawing.Point(850, 307)
        Me.LabPts1Blue.Name = "LabPts1Blue"
        Me.LabPts1Blue.Size = New System.Drawing.Size(43, 23)
        Me.LabPts1Blue.TabIndex = 179
        Me.LabPts1Blue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPtsAVRed
        '
        Me.LabPtsAVRed.BackColor = System.Drawing.Color.GreenYellow
        Me.LabPtsAVRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPtsAVRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabPtsAVRed.Location = New System.Drawing.Point(934, 331)
        Me.LabPtsAVRed.Name = "LabPtsAVRed"
        Me.LabPtsAVRed.Size = New System.Drawing.Size(43, 23)
        Me.LabPtsAVRed.TabIndex = 187
        Me.LabPtsAVRed.Text = "AV"
        Me.LabPtsAVRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabPts1Red
        '
        Me.LabPts1Red.BackColor = System.Drawing.Color.White
        Me.LabPts1Red.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts1Red.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts1Red.Location = New System.Drawing.Point(934, 308)
        Me.LabPts1Red.Name = "LabPts1Red"
        Me.LabPts1Red.Size = New System.Drawing.Size(43, 23)
        Me.LabPts1Red.TabIndex = 186
        Me.LabPts1Red.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts2Red
        '
        Me.LabPts2Red.BackColor = System.Drawing.Color.Yellow
        Me.LabPts2Red.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts2Red.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts2Red.Location = New System.Drawing.Point(934, 285)
        Me.LabPts2Red.Name = "LabPts2Red"
        Me.LabPts2Red.Size = New System.Drawing.Size(43, 23)
        Me.LabPts2Red.TabIndex = 185
        Me.LabPts2Red.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts3Red
        '
        Me.LabPts3Red.BackColor = System.Drawing.Color.DarkOrange
        Me.LabPts3Red.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts3Red.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts3Red.Location = New System.Drawing.Point(934, 263)
        Me.LabPts3Red.Name = "LabPts3Red"
        Me.LabPts3Red.Size = New System.Drawing.Size(43, 23)
        Me.LabPts3Red.TabIndex = 184
        Me.LabPts3Red.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts4Red
        '
        Me.LabPts4Red.BackColor = System.Drawing.Color.Silver
        Me.LabPts4Red.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts4Red.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts4Red.Location = New System.Drawing.Point(934, 240)
        Me.LabPts4Red.Name = "LabPts4Red"
        Me.LabPts4Red.Size = New System.Drawing.Size(43, 23)
        Me.LabPts4Red.TabIndex = 183
        Me.LabPts4Red.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPts5Red
        '
        Me.LabPts5Red.BackColor = System.Drawing.Color.Violet
        Me.LabPts5Red.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPts5Red.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabPts5Red.Location = New System.Drawing.Point(934, 219)
        Me.LabPts5Red.Name = "LabPts5Red"
        Me.LabPts5Red.Size = New System.Drawing.Size(43, 23)
        Me.LabPts5Red.TabIndex = 182
        Me.LabPts5Red.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(913, 249)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 13)
        Me.Label16.TabIndex = 181
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabarreAVBlue
        '
        Me.LabarreAVBlue.BackColor = System.Drawing.Color.GreenYellow
        Me.LabarreAVBlue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabarreAVBlue.Location = New System.Drawing.Point(893, 196)
        Me.LabarreAVBlue.Name = "LabarreAVBlue"
        Me.LabarreAVBlue.Size = New System.Drawing.Size(10, 160)
        Me.LabarreAVBlue.TabIndex = 188
        '
        'LabarreAVRed
        '
        Me.LabarreAVRed.BackColor = System.Drawing.Color.GreenYellow
        Me.LabarreAVRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabarreAVRed.Location = New System.Drawing.Point(924, 196)
        Me.LabarreAVRed.Name = "LabarreAVRed"
        Me.LabarreAVRed.Size = New System.Drawing.Size(10, 160)
        Me.LabarreAVRed.TabIndex = 189
        '
        'LabIpponRed
        '
        Me.LabIpponRed.BackColor = System.Drawing.Color.Black
        Me.LabIpponRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIpponRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponRed.ForeColor = System.Drawing.Color.White
        Me.LabIpponRed.Location = New System.Drawing.Point(934, 196)
        Me.LabIpponRed.Name = "LabIpponRed"
        Me.LabIpponRed.Size = New System.Drawing.Size(43, 23)
        Me.LabIpponRed.TabIndex = 191
        Me.LabIpponRed.Text = "Ippon"
        Me.LabIpponRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIpponBlue
        '
        Me.LabIpponBlue.BackColor = System.Drawing.Color.Black
        Me.LabIpponBlue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIpponBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIpponBlue.ForeColor = System.Drawing.Color.White
        Me.LabIpponBlue.Location = New System.Drawing.Point(850, 196)
        Me.LabIpponBlue.Name = "LabIpponBlue"
        Me.LabIpponBlue.Size = New System.Drawing.Size(43, 23)
        Me.LabIpponBlue.TabIndex = 190
        Me.LabIpponBlue.Text = "Ippon"
        Me.LabIpponBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(826, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 244)
        Me.Label5.TabIndex = 192
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightCoral
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(914, 187)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 244)
        Me.Label7.TabIndex = 193
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabResult
        '
        Me.LabResult.BackColor = System.Drawing.Color.DimGray
        Me.LabResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabResult.ForeColor = System.Drawing.Color.White
        Me.LabResult.Location = New System.Drawing.Point(869, 578)
        Me.LabResult.Name = "LabResult"
        Me.LabResult.Size = New System.Drawing.Size(96, 16)
        Me.LabResult.TabIndex = 196
        Me.LabResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabClear
        '
        Me.LabClear.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClear.ForeColor = System.Drawing.Color.Yellow
        Me.LabClear.Location = New System.Drawing.Point(879, 667)
        Me.LabClear.Name = "LabClear"
        Me.LabClear.Size = New System.Drawing.Size(65, 36)
        Me.LabClear.TabIndex = 195
        Me.LabClear.Text = "Clear"
        Me.LabClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabQuit
        '
        Me.LabQuit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabQuit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabQuit.ForeColor = System.Drawing.Color.LawnGreen
        Me.LabQuit.Location = New System.Drawing.Point(861, 597)
        Me.LabQuit.Name = "LabQuit"
        Me.LabQuit.Size = New System.Drawing.Size(112, 24)
        Me.LabQuit.TabIndex = 194
        Me.LabQuit.Text = "Quit"
        Me.LabQuit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabIndicNBAVBlue
        '
        Me.LabIndicNBAVBlue.AutoSize = True
        Me.LabIndicNBAVBlue.BackColor = System.Drawing.Color.GreenYellow
        Me.LabIndicNBAVBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabIndicNBAVBlue.ForeColor = System.Drawing.Color.Black
        Me.LabIndicNBAVBlue.Location = New System.Drawing.Point(877, 335)
        Me.LabIndicNBAVBlue.Name = "LabIndicNBAVBlue"
        Me.LabIndicNBAVBlue.Size = New System.Drawing.Size(16, 16)
        Me.LabIndicNBAVBlue.TabIndex = 197
        Me.LabIndicNBAVBlue.Text = "0"
        Me.LabIndicNBAVBlue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabIndicNBAVRed
        '
        Me.LabIndicNBAVRed.AllowDrop = True
        Me.LabIndicNBAVRed.AutoSize = True
        Me.LabIndicNBAVRed.BackColor = System.Drawing.Color.GreenYellow
        Me.LabIndicNBAVRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabIndicNBAVRed.ForeColor = System.Drawing.Color.Black
        Me.LabIndicNBAVRed.Location = New System.Drawing.Point(960, 335)
        Me.LabIndicNBAVRed.Name = "LabIndicNBAVRed"
        Me.LabIndicNBAVRed.Size = New System.Drawing.Size(16, 16)
        Me.LabIndicNBAVRed.TabIndex = 198
        Me.LabIndicNBAVRed.Text = "0"
        Me.LabIndicNBAVRed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(829, 219)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 23)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "5"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(829, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 23)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(829, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 23)
        Me.Label8.TabIndex = 201
        Me.Label8.Text = "3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(829, 285)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 23)
        Me.Label9.TabIndex = 202
        Me.Label9.Text = "2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(829, 308)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 23)
        Me.Label10.TabIndex = 203
        Me.Label10.Text = "1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightCoral
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(980, 308)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 23)
        Me.Label11.TabIndex = 208
        Me.Label11.Text = "1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightCoral
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(980, 285)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 23)
        Me.Label12.TabIndex = 207
        Me.Label12.Text = "2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightCoral
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(980, 262)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 23)
        Me.Label13.TabIndex = 206
        Me.Label13.Text = "3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightCoral
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(980, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 23)
        Me.Label14.TabIndex = 205
        Me.Label14.Text = "4"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightCoral
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(980, 219)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 23)
        Me.Label15.TabIndex = 204
        Me.Label15.Text = "5"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTémoinBlueShido3
        '
        Me.LabTémoinBlueShido3.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueShido3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueShido3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTémoinBlueShido3.Location = New System.Drawing.Point(302, 156)
        Me.LabTémoinBlueShido3.Name = "LabTémoinBlueShido3"
        Me.LabTémoinBlueShido3.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinBlueShido3.TabIndex = 209
        Me.LabTémoinBlueShido3.Text = "Penalty"
        Me.LabTémoinBlueShido3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinBlueShido4
        '
        Me.LabTémoinBlueShido4.BackColor = System.Drawing.Color.Red
        Me.LabTémoinBlueShido4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinBlueShido4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinBlueShido4.Location = New System.Drawing.Point(387, 156)
        Me.LabTémoinBlueShido4.Name = "LabTémoinBlueShido4"
        Me.LabTémoinBlueShido4.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinBlueShido4.TabIndex = 210
        Me.LabTémoinBlueShido4.Text = "Penalty"
        Me.LabTémoinBlueShido4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedShido3
        '
        Me.LabTémoinRedShido3.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedShido3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedShido3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedShido3.Location = New System.Drawing.Point(649, 459)
        Me.LabTémoinRedShido3.Name = "LabTémoinRedShido3"
        Me.LabTémoinRedShido3.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinRedShido3.TabIndex = 211
        Me.LabTémoinRedShido3.Text = "Penalty"
        Me.LabTémoinRedShido3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTémoinRedShido4
        '
        Me.LabTémoinRedShido4.BackColor = System.Drawing.Color.Red
        Me.LabTémoinRedShido4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTémoinRedShido4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabTémoinRedShido4.Location = New System.Drawing.Point(734, 459)
        Me.LabTémoinRedShido4.Name = "LabTémoinRedShido4"
        Me.LabTémoinRedShido4.Size = New System.Drawing.Size(85, 31)
        Me.LabTémoinRedShido4.TabIndex = 212
        Me.LabTémoinRedShido4.Text = "Penalty"
        Me.LabTémoinRedShido4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoBluePanel
        '
        Me.LabShidoBluePanel.BackColor = System.Drawing.Color.Red
        Me.LabShidoBluePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoBluePanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoBluePanel.Location = New System.Drawing.Point(845, 356)
        Me.LabShidoBluePanel.Name = "LabShidoBluePanel"
        Me.LabShidoBluePanel.Size = New System.Drawing.Size(54, 18)
        Me.LabShidoBluePanel.TabIndex = 213
        Me.LabShidoBluePanel.Text = "Shido"
        Me.LabShidoBluePanel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabShidoRedPanel
        '
        Me.LabShidoRedPanel.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LabShidoRedPanel.BackColor = System.Drawing.Color.Red
        Me.LabShidoRedPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabShidoRedPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabShidoRedPanel.Location = New System.Drawing.Point(929, 356)
        Me.LabShidoRedPanel.Name = "LabShidoRedPanel"
        Me.LabShidoRedPanel.Size = New System.Drawing.Size(54, 18)
        Me.LabShidoRedPanel.TabIndex = 214
        Me.LabShidoRedPanel.Text = "Shido"
        Me.LabShidoRedPanel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabForfaitRED
        '
        Me.LabForfaitRED.BackColor = System.Drawing.Color.LightCoral
        Me.LabForfaitRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabForfaitRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabForfaitRED.ForeColor = System.Drawing.Color.Black
        Me.LabForfaitRED.Location = New System.Drawing.Point(957, 376)
        Me.LabForfaitRED.Name = "LabForfaitRED"
        Me.LabForfaitRED.Size = New System.Drawing.Size(16, 16)
        Me.LabForfaitRED.TabIndex = 217
        Me.LabForfaitRED.Text = "F"
        Me.LabForfaitRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuREDdirect
        '
        Me.LabHansokuREDdirect.BackColor = System.Drawing.Color.LightCoral
        Me.LabHansokuREDdirect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuREDdirect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuREDdirect.ForeColor = System.Drawing.Color.Black
        Me.LabHansokuREDdirect.Location = New System.Drawing.Point(919, 376)
        Me.LabHansokuREDdirect.Name = "LabHansokuREDdirect"
        Me.LabHansokuREDdirect.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuREDdirect.TabIndex = 216
        Me.LabHansokuREDdirect.Text = "X"
        Me.LabHansokuREDdirect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuRED
        '
        Me.LabHansokuRED.BackColor = System.Drawing.Color.LightCoral
        Me.LabHansokuRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuRED.ForeColor = System.Drawing.Color.Black
        Me.LabHansokuRED.Location = New System.Drawing.Point(938, 376)
        Me.LabHansokuRED.Name = "LabHansokuRED"
        Me.LabHansokuRED.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuRED.TabIndex = 215
        Me.LabHansokuRED.Text = "H"
        Me.LabHansokuRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabForfaitBLUE
        '
        Me.LabForfaitBLUE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabForfaitBLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabForfaitBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabForfaitBLUE.ForeColor = System.Drawing.Color.Red
        Me.LabForfaitBLUE.Location = New System.Drawing.Point(871, 376)
        Me.LabForfaitBLUE.Name = "LabForfaitBLUE"
        Me.LabForfaitBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabForfaitBLUE.TabIndex = 220
        Me.LabForfaitBLUE.Text = "F"
        Me.LabForfaitBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuBLUEdirect
        '
        Me.LabHansokuBLUEdirect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabHansokuBLUEdirect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuBLUEdirect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuBLUEdirect.ForeColor = System.Drawing.Color.Red
        Me.LabHansokuBLUEdirect.Location = New System.Drawing.Point(833, 376)
        Me.LabHansokuBLUEdirect.Name = "LabHansokuBLUEdirect"
        Me.LabHansokuBLUEdirect.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuBLUEdirect.TabIndex = 219
        Me.LabHansokuBLUEdirect.Text = "X"
        Me.LabHansokuBLUEdirect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabHansokuBLUE
        '
        Me.LabHansokuBLUE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabHansokuBLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabHansokuBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabHansokuBLUE.ForeColor = System.Drawing.Color.Red
        Me.LabHansokuBLUE.Location = New System.Drawing.Point(852, 376)
        Me.LabHansokuBLUE.Name = "LabHansokuBLUE"
        Me.LabHansokuBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabHansokuBLUE.TabIndex = 218
        Me.LabHansokuBLUE.Text = "H"
        Me.LabHansokuBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabValIpBlue
        '
        Me.LabValIpBlue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabValIpBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabValIpBlue.ForeColor = System.Drawing.Color.Black
        Me.LabValIpBlue.Location = New System.Drawing.Point(829, 199)
        Me.LabValIpBlue.Name = "LabValIpBlue"
        Me.LabValIpBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabValIpBlue.Size = New System.Drawing.Size(20, 23)
        Me.LabValIpBlue.TabIndex = 221
        Me.LabValIpBlue.Text = "99"
        Me.LabValIpBlue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabValIpRed
        '
        Me.LabValIpRed.BackColor = System.Drawing.Color.LightCoral
        Me.LabValIpRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabValIpRed.ForeColor = System.Drawing.Color.Black
        Me.LabValIpRed.Location = New System.Drawing.Point(980, 199)
        Me.LabValIpRed.Name = "LabValIpRed"
        Me.LabValIpRed.Size = New System.Drawing.Size(20, 23)
        Me.LabValIpRed.TabIndex = 222
        Me.LabValIpRed.Text = "10"
        Me.LabValIpRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TexteDéfileTexteFinales
        '
        Me.TexteDéfileTexteFinales.Interval = 500
        '
        'LabelMainChronoStick
        '
        Me.LabelMainChronoStick.BackColor = System.Drawing.Color.Yellow
        Me.LabelMainChronoStick.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMainChronoStick.Location = New System.Drawing.Point(850, 328)
        Me.LabelMainChronoStick.Name = "LabelMainChronoStick"
        Me.LabelMainChronoStick.Size = New System.Drawing.Size(128, 21)
        Me.LabelMainChronoStick.TabIndex = 223
        Me.LabelMainChronoStick.Visible = False
        '
        'LabAvantageBIGROUGE
        '
        Me.LabAvantageBIGROUGE.BackColor = System.Drawing.Color.GreenYellow
        Me.LabAvantageBIGROUGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabAvantageBIGROUGE.Location = New System.Drawing.Point(480, 156)
        Me.LabAvantageBIGROUGE.Name = "LabAvantageBIGROUGE"
        Me.LabAvantageBIGROUGE.Size = New System.Drawing.Size(340, 31)
        Me.LabAvantageBIGROUGE.TabIndex = 226
        Me.LabAvantageBIGROUGE.Text = "AVANTAGE"
        Me.LabAvantageBIGROUGE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabAvantageBIGROUGE.Visible = False
        '
        'LabAvantageBIGBLEU
        '
        Me.LabAvantageBIGBLEU.BackColor = System.Drawing.Color.GreenYellow
        Me.LabAvantageBIGBLEU.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabAvantageBIGBLEU.Location = New System.Drawing.Point(132, 459)
        Me.LabAvantageBIGBLEU.Name = "LabAvantageBIGBLEU"
        Me.LabAvantageBIGBLEU.Size = New System.Drawing.Size(340, 31)
        Me.LabAvantageBIGBLEU.TabIndex = 227
        Me.LabAvantageBIGBLEU.Text = "AVANTAGE"
        Me.LabAvantageBIGBLEU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabAvantageBIGBLEU.Visible = False
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Yellow
        Me.Label52.Location = New System.Drawing.Point(812, 667)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 36)
        Me.Label52.TabIndex = 228
        Me.Label52.Text = ">S<"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabAnnule
        '
        Me.LabAnnule.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabAnnule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabAnnule.ForeColor = System.Drawing.Color.Red
        Me.LabAnnule.Location = New System.Drawing.Point(946, 667)
        Me.LabAnnule.Name = "LabAnnule"
        Me.LabAnnule.Size = New System.Drawing.Size(65, 36)
        Me.LabAnnule.TabIndex = 229
        Me.LabAnnule.Text = "Annule"
        Me.LabAnnule.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(428, 31)
        Me.TextBox2.MaxLength = 28
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 329
        Me.TextBox2.Visible = False
        '
        'LabelEXTrouge
        '
        Me.LabelEXTrouge.Font = New System.Drawing.Font("Arial Narrow", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEXTrouge.ForeColor = System.Drawing.Color.White
        Me.LabelEXTrouge.Location = New System.Drawing.Point(9, 156)
        Me.LabelEXTrouge.Name = "LabelEXTrouge"
        Me.LabelEXTrouge.Size = New System.Drawing.Size(117, 80)
        Me.LabelEXTrouge.TabIndex = 330
        Me.LabelEXTrouge.Text = "FRA"
        Me.LabelEXTrouge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEXTblanc
        '
        Me.LabelEXTblanc.Font = New System.Drawing.Font("Arial Narrow", 45.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEXTblanc.ForeColor = System.Drawing.Color.White
        Me.LabelEXTblanc.Location = New System.Drawing.Point(9, 408)
        Me.LabelEXTblanc.Name = "LabelEXTblanc"
        Me.LabelEXTblanc.Size = New System.Drawing.Size(117, 80)
        Me.LabelEXTblanc.TabIndex = 330
        Me.LabelEXTblanc.Text = "FRA"
        Me.LabelEXTblanc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictChronoMainTémoin
        '
        Me.PictChronoMainTémoin.Image = My.Resources.Resources.Chrono_P
        Me.PictChronoMainTémoin.Location = New System.Drawing.Point(774, 648)
        Me.PictChronoMainTémoin.Name = "PictChronoMainTémoin"
        Me.PictChronoMainTémoin.Size = New System.Drawing.Size(32, 31)
        Me.PictChronoMainTémoin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictChronoMainTémoin.TabIndex = 335
        Me.PictChronoMainTémoin.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(983, 401)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 21)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 225
        Me.PictureBox4.TabStop = False
        '
        'PictCroixMedRED
        '
        Me.PictCroixMedRED.Image = CType(resources.GetObject("PictCroixMedRED.Image"), System.Drawing.Image)
        Me.PictCroixMedRED.Location = New System.Drawing.Point(978, 157)
        Me.PictCroixMedRED.Name = "PictCroixMedRED"
        Me.PictCroixMedRED.Size = New System.Drawing.Size(23, 23)
        Me.PictCroixMedRED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictCroixMedRED.TabIndex = 153
        Me.PictCroixMedRED.TabStop = False
        Me.PictCroixMedRED.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(829, 401)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 21)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 224
        Me.PictureBox3.TabStop = False
        '
        'PicturePaysBlanc
        '
        Me.PicturePaysBlanc.BackColor = System.Drawing.Color.White
        Me.PicturePaysBlanc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysBlanc.Image = My.Resources.Resources.FRA
        Me.PicturePaysBlanc.Location = New System.Drawing.Point(8, 494)
        Me.PicturePaysBlanc.Name = "PicturePaysBlanc"
        Me.PicturePaysBlanc.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysBlanc.Size = New System.Drawing.Size(117, 80)
        Me.PicturePaysBlanc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysBlanc.TabIndex = 231
        Me.PicturePaysBlanc.TabStop = False
        '
        'PicturePaysRouge
        '
        Me.PicturePaysRouge.BackColor = System.Drawing.Color.White
        Me.PicturePaysRouge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysRouge.Image = My.Resources.Resources.FRA
        Me.PicturePaysRouge.Location = New System.Drawing.Point(9, 71)
        Me.PicturePaysRouge.Name = "PicturePaysRouge"
        Me.PicturePaysRouge.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysRouge.Size = New System.Drawing.Size(117, 80)
        Me.PicturePaysRouge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysRouge.TabIndex = 230
        Me.PicturePaysRouge.TabStop = False
        '
        'PictLogoJJIF
        '
        Me.PictLogoJJIF.Image = CType(resources.GetObject("PictLogoJJIF.Image"), System.Drawing.Image)
        Me.PictLogoJJIF.Location = New System.Drawing.Point(812, 624)
        Me.PictLogoJJIF.Name = "PictLogoJJIF"
        Me.PictLogoJJIF.Size = New System.Drawing.Size(65, 36)
        Me.PictLogoJJIF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictLogoJJIF.TabIndex = 156
        Me.PictLogoJJIF.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(894, 171)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 171
        Me.PictureBox1.TabStop = False
        '
        'PictFLAG
        '
        Me.PictFLAG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictFLAG.Image = CType(resources.GetObject("PictFLAG.Image"), System.Drawing.Image)
        Me.PictFLAG.Location = New System.Drawing.Point(946, 624)
        Me.PictFLAG.Name = "PictFLAG"
        Me.PictFLAG.Size = New System.Drawing.Size(65, 36)
        Me.PictFLAG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictFLAG.TabIndex = 158
        Me.PictFLAG.TabStop = False
        '
        'PictCroixMedBLUE
        '
        Me.PictCroixMedBLUE.Image = CType(resources.GetObject("PictCroixMedBLUE.Image"), System.Drawing.Image)
        Me.PictCroixMedBLUE.Location = New System.Drawing.Point(832, 156)
        Me.PictCroixMedBLUE.Name = "PictCroixMedBLUE"
        Me.PictCroixMedBLUE.Size = New System.Drawing.Size(23, 23)
        Me.PictCroixMedBLUE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictCroixMedBLUE.TabIndex = 152
        Me.PictCroixMedBLUE.TabStop = False
        Me.PictCroixMedBLUE.Visible = False
        '
        'PanelTeam
        '
        Me.PanelTeam.BackColor = System.Drawing.Color.Black
        Me.PanelTeam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTeam.Controls.Add(Me.Label18)
        Me.PanelTeam.Controls.Add(Me.Label17)
        Me.PanelTeam.Controls.Add(Me.Label4)
        Me.PanelTeam.Controls.Add(Me.Label3)
        Me.PanelTeam.Controls.Add(Me.Lab_Resul_Team)
        Me.PanelTeam.Controls.Add(Me.Pict_FlagWin_Team)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_PTS_B)
        Me.PanelTeam.Controls.Add(Me.Lab_V)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_V_B)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_PTS_R)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_V_R)
        Me.PanelTeam.Controls.Add(Me.Cbt7)
        Me.PanelTeam.Controls.Add(Me.Cbt6)
        Me.PanelTeam.Controls.Add(Me.Cbt5)
        Me.PanelTeam.Controls.Add(Me.Cbt4)
        Me.PanelTeam.Controls.Add(Me.Cbt3)
        Me.PanelTeam.Controls.Add(Me.Cbt2)
        Me.PanelTeam.Controls.Add(Me.Cbt1)
        Me.PanelTeam.Controls.Add(Me.Lab_PTS)
        Me.PanelTeam.Location = New System.Drawing.Point(33, 590)
        Me.PanelTeam.Name = "PanelTeam"
        Me.PanelTeam.Size = New System.Drawing.Size(253, 123)
        Me.PanelTeam.TabIndex = 336
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label18.Location = New System.Drawing.Point(3, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(24, 30)
        Me.Label18.TabIndex = 98
        Me.Label18.Text = "M"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label17.Location = New System.Drawing.Point(3, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(24, 30)
        Me.Label17.TabIndex = 97
        Me.Label17.Text = "A"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label4.Location = New System.Drawing.Point(3, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(24, 30)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "E"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label3.Location = New System.Drawing.Point(3, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(24, 30)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "T"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Resul_Team
        '
        Me.Lab_Resul_Team.BackColor = System.Drawing.Color.White
        Me.Lab_Resul_Team.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Resul_Team.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Resul_Team.ForeColor = System.Drawing.Color.Black
        Me.Lab_Resul_Team.Location = New System.Drawing.Point(43, 97)
        Me.Lab_Resul_Team.Name = "Lab_Resul_Team"
        Me.Lab_Resul_Team.Size = New System.Drawing.Size(192, 16)
        Me.Lab_Resul_Team.TabIndex = 94
        Me.Lab_Resul_Team.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pict_FlagWin_Team
        '
        Me.Pict_FlagWin_Team.BackColor = System.Drawing.Color.Black
        Me.Pict_FlagWin_Team.Image = My.Resources.Resources.FlagsWin2
        Me.Pict_FlagWin_Team.Location = New System.Drawing.Point(177, 45)
        Me.Pict_FlagWin_Team.Name = "Pict_FlagWin_Team"
        Me.Pict_FlagWin_Team.Size = New System.Drawing.Size(58, 48)
        Me.Pict_FlagWin_Team.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_FlagWin_Team.TabIndex = 3
        Me.Pict_FlagWin_Team.TabStop = False
        '
        'Lab_nb_PTS_B
        '
        Me.Lab_nb_PTS_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_PTS_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_PTS_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_PTS_B.Location = New System.Drawing.Point(118, 70)
        Me.Lab_nb_PTS_B.Name = "Lab_nb_PTS_B"
        Me.Lab_nb_PTS_B.Size = New System.Drawing.Size(53, 23)
        Me.Lab_nb_PTS_B.TabIndex = 2
        Me.Lab_nb_PTS_B.Text = "0"
        Me.Lab_nb_PTS_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_V
        '
        Me.Lab_V.BackColor = System.Drawing.Color.Black
        Me.Lab_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_V.ForeColor = System.Drawing.Color.White
        Me.Lab_V.Location = New System.Drawing.Point(36, 55)
        Me.Lab_V.Name = "Lab_V"
        Me.Lab_V.Size = New System.Drawing.Size(18, 22)
        Me.Lab_V.TabIndex = 2
        Me.Lab_V.Text = "V"
        Me.Lab_V.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_nb_V_B
        '
        Me.Lab_nb_V_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_V_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_V_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_V_B.Location = New System.Drawing.Point(58, 70)
        Me.Lab_nb_V_B.Name = "Lab_nb_V_B"
        Me.Lab_nb_V_B.Size = New System.Drawing.Size(34, 23)
        Me.Lab_nb_V_B.TabIndex = 2
        Me.Lab_nb_V_B.Text = "0"
        Me.Lab_nb_V_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_PTS_R
        '
        Me.Lab_nb_PTS_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_PTS_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_PTS_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_PTS_R.Location = New System.Drawing.Point(118, 45)
        Me.Lab_nb_PTS_R.Name = "Lab_nb_PTS_R"
        Me.Lab_nb_PTS_R.Size = New System.Drawing.Size(53, 23)
        Me.Lab_nb_PTS_R.TabIndex = 2
        Me.Lab_nb_PTS_R.Text = "0"
        Me.Lab_nb_PTS_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_V_R
        '
        Me.Lab_nb_V_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_V_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_V_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_V_R.Location = New System.Drawing.Point(58, 45)
        Me.Lab_nb_V_R.Name = "Lab_nb_V_R"
        Me.Lab_nb_V_R.Size = New System.Drawing.Size(34, 23)
        Me.Lab_nb_V_R.TabIndex = 2
        Me.Lab_nb_V_R.Text = "0"
        Me.Lab_nb_V_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt7
        '
        Me.Cbt7.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt7.Location = New System.Drawing.Point(211, 1)
        Me.Cbt7.Name = "Cbt7"
        Me.Cbt7.Size = New System.Drawing.Size(24, 35)
        Me.Cbt7.TabIndex = 2
        Me.Cbt7.Tag = ""
        Me.Cbt7.Text = "7"
        Me.Cbt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt6
        '
        Me.Cbt6.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt6.Location = New System.Drawing.Point(183, 1)
        Me.Cbt6.Name = "Cbt6"
        Me.Cbt6.Size = New System.Drawing.Size(24, 35)
        Me.Cbt6.TabIndex = 2
        Me.Cbt6.Tag = ""
        Me.Cbt6.Text = "6"
        Me.Cbt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt5
        '
        Me.Cbt5.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt5.Location = New System.Drawing.Point(155, 1)
        Me.Cbt5.Name = "Cbt5"
        Me.Cbt5.Size = New System.Drawing.Size(24, 35)
        Me.Cbt5.TabIndex = 2
        Me.Cbt5.Tag = ""
        Me.Cbt5.Text = "5"
        Me.Cbt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt4
        '
        Me.Cbt4.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt4.Location = New System.Drawing.Point(127, 1)
        Me.Cbt4.Name = "Cbt4"
        Me.Cbt4.Size = New System.Drawing.Size(24, 35)
        Me.Cbt4.TabIndex = 2
        Me.Cbt4.Tag = ""
        Me.Cbt4.Text = "4"
        Me.Cbt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt3
        '
        Me.Cbt3.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt3.Location = New System.Drawing.Point(99, 1)
        Me.Cbt3.Name = "Cbt3"
        Me.Cbt3.Size = New System.Drawing.Size(24, 35)
        Me.Cbt3.TabIndex = 2
        Me.Cbt3.Tag = ""
        Me.Cbt3.Text = "3"
        Me.Cbt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt2
        '
        Me.Cbt2.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt2.Location = New System.Drawing.Point(71, 1)
        Me.Cbt2.Name = "Cbt2"
        Me.Cbt2.Size = New System.Drawing.Size(24, 35)
        Me.Cbt2.TabIndex = 2
        Me.Cbt2.Tag = ""
        Me.Cbt2.Text = "2"
        Me.Cbt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt1
        '
        Me.Cbt1.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt1.Location = New System.Drawing.Point(43, 1)
        Me.Cbt1.Name = "Cbt1"
        Me.Cbt1.Size = New System.Drawing.Size(24, 35)
        Me.Cbt1.TabIndex = 2
        Me.Cbt1.Tag = ""
        Me.Cbt1.Text = "1"
        Me.Cbt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_PTS
        '
        Me.Lab_PTS.BackColor = System.Drawing.Color.Black
        Me.Lab_PTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_PTS.ForeColor = System.Drawing.Color.White
        Me.Lab_PTS.Location = New System.Drawing.Point(94, 55)
        Me.Lab_PTS.Name = "Lab_PTS"
        Me.Lab_PTS.Size = New System.Drawing.Size(23, 22)
        Me.Lab_PTS.TabIndex = 2
        Me.Lab_PTS.Text = "PT"
        Me.Lab_PTS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_cat_team_show
        '
        Me.Lab_cat_team_show.AutoSize = True
        Me.Lab_cat_team_show.BackColor = System.Drawing.Color.White
        Me.Lab_cat_team_show.Location = New System.Drawing.Point(455, 361)
        Me.Lab_cat_team_show.Name = "Lab_cat_team_show"
        Me.Lab_cat_team_show.Size = New System.Drawing.Size(106, 13)
        Me.Lab_cat_team_show.TabIndex = 337
        Me.Lab_cat_team_show.Text = "Lab_cat_team_show"
        Me.Lab_cat_team_show.Visible = False
        '
        'PictureCartonB
        '
        Me.PictureCartonB.BackColor = System.Drawing.Color.Transparent
        Me.PictureCartonB.Image = CType(resources.GetObject("PictureCartonB.Image"), System.Drawing.Image)
        Me.PictureCartonB.Location = New System.Drawing.Point(846, 434)
        Me.PictureCartonB.Name = "PictureCartonB"
        Me.PictureCartonB.Size = New System.Drawing.Size(47, 54)
        Me.PictureCartonB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureCartonB.TabIndex = 432
        Me.PictureCartonB.TabStop = False
        '
        'PictureCartonR
        '
        Me.PictureCartonR.BackColor = System.Drawing.Color.Transparent
        Me.PictureCartonR.Image = CType(resources.GetObject("PictureCartonR.Image"), System.Drawing.Image)
        Me.PictureCartonR.Location = New System.Drawing.Point(934, 434)
        Me.PictureCartonR.Name = "PictureCartonR"
        Me.PictureCartonR.Size = New System.Drawing.Size(47, 54)
        Me.PictureCartonR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureCartonR.TabIndex = 433
        Me.PictureCartonR.TabStop = False
        '
        'LabDécBLUE
        '
        Me.LabDécBLUE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabDécBLUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabDécBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabDécBLUE.ForeColor = System.Drawing.Color.Red
        Me.LabDécBLUE.Location = New System.Drawing.Point(890, 376)
        Me.LabDécBLUE.Name = "LabDécBLUE"
        Me.LabDécBLUE.Size = New System.Drawing.Size(16, 16)
        Me.LabDécBLUE.TabIndex = 434
        Me.LabDécBLUE.Text = "D"
        Me.LabDécBLUE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabDécRED
        '
        Me.LabDécRED.BackColor = System.Drawing.Color.LightCoral
        Me.LabDécRED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabDécRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabDécRED.ForeColor = System.Drawing.Color.Black
        Me.LabDécRED.Location = New System.Drawing.Point(976, 376)
        Me.LabDécRED.Name = "LabDécRED"
        Me.LabDécRED.Size = New System.Drawing.Size(16, 16)
        Me.LabDécRED.TabIndex = 435
        Me.LabDécRED.Text = "D"
        Me.LabDécRED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabPtsAVBlue
        '
        Me.LabPtsAVBlue.BackColor = System.Drawing.Color.GreenYellow
        Me.LabPtsAVBlue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabPtsAVBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabPtsAVBlue.Location = New System.Drawing.Point(850, 331)
        Me.LabPtsAVBlue.Name = "LabPtsAVBlue"
        Me.LabPtsAVBlue.Size = New System.Drawing.Size(43, 23)
        Me.LabPtsAVBlue.TabIndex = 180
        Me.LabPtsAVBlue.Text = "AV"
        Me.LabPtsAVBlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormMatchNewaza1024
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabTémoinRedShido3)
        Me.Controls.Add(Me.LabTémoinRedShido4)
        Me.Controls.Add(Me.LabTémoinRedShido1)
        Me.Controls.Add(Me.LabTémoinRedShido2)
        Me.Controls.Add(Me.LabPTSRED)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.LabChronoMedBLUE)
        Me.Controls.Add(Me.LabDécBLUE)
        Me.Controls.Add(Me.LabValIpBlue)
        Me.Controls.Add(Me.LabForfaitBLUE)
        Me.Controls.Add(Me.LabHansokuBLUEdirect)
        Me.Controls.Add(Me.LabHansokuBLUE)
        Me.Controls.Add(Me.LabShidoBluePanel)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabIndicNBAVBlue)
        Me.Controls.Add(Me.LabIpponBlue)
        Me.Controls.Add(Me.LabarreAVBlue)
        Me.Controls.Add(Me.LabPtsAVBlue)
        Me.Controls.Add(Me.LabPts1Blue)
        Me.Controls.Add(Me.LabPts2Blue)
        Me.Controls.Add(Me.LabPts3Blue)
        Me.Controls.Add(Me.LabPts4Blue)
        Me.Controls.Add(Me.LabPts5Blue)
        Me.Controls.Add(Me.LabDécRED)
        Me.Controls.Add(Me.PictureCartonR)
        Me.Controls.Add(Me.PictureCartonB)
        Me.Controls.Add(Me.Lab_cat_team_show)
        Me.Controls.Add(Me.PanelTeam)
        Me.Controls.Add(Me.PictChronoMainTémoin)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabelEXTblanc)
        Me.Controls.Add(Me.LabelEXTrouge)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictCroixMedRED)
        Me.Controls.Add(Me.LabChronoMedRED)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.PicturePaysBlanc)
        Me.Controls.Add(Me.PicturePaysRouge)
        Me.Controls.Add(Me.LabAnnule)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.LabFinale)
        Me.Controls.Add(Me.LabNameRed)
        Me.Controls.Add(Me.LabNameBlue)
        Me.Controls.Add(Me.LabAvantageBIGBLEU)
        Me.Controls.Add(Me.LabAvantageBIGROUGE)
        Me.Controls.Add(Me.LabBannièreWinner)
        Me.Controls.Add(Me.LabValIpRed)
        Me.Controls.Add(Me.LabForfaitRED)
        Me.Controls.Add(Me.LabHansokuREDdirect)
        Me.Controls.Add(Me.LabHansokuRED)
        Me.Controls.Add(Me.LabShidoRedPanel)
        Me.Controls.Add(Me.LabTémoinBlueShido3)
        Me.Controls.Add(Me.LabTémoinBlueShido4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LabIndicNBAVRed)
        Me.Controls.Add(Me.LabResult)
        Me.Controls.Add(Me.LabClear)
        Me.Controls.Add(Me.LabQuit)
        Me.Controls.Add(Me.LabIpponRed)
        Me.Controls.Add(Me.LabarreAVRed)
        Me.Controls.Add(Me.LabPtsAVRed)
        Me.Controls.Add(Me.LabPts1Red)
        Me.Controls.Add(Me.LabPts2Red)
        Me.Controls.Add(Me.LabPts3Red)
        Me.Controls.Add(Me.LabPts4Red)
        Me.Controls.Add(Me.LabPts5Red)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabValImmobR)
        Me.Controls.Add(Me.LabNomCat)
        Me.Controls.Add(Me.LabTémoinBlueShido1)
        Me.Controls.Add(Me.LabTémoinBlueShido2)
        Me.Controls.Add(Me.PictLogoJJIF)
        Me.Controls.Add(Me.LabPTSBLUE)
        Me.Controls.Add(Me.LabelNoMatch)
        Me.Controls.Add(Me.LabValImmobB)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictFLAG)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictCroixMedBLUE)
        Me.Controls.Add(Me.LabChronoMAIN)
        Me.Controls.Add(Me.LabelMainChronoStick)
        Me.Controls.Add(Me.Label5)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormMatchNewaza1024"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictChronoMainTémoin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictCroixMedRED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictLogoJJIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictFLAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictCroixMedBLUE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTeam.ResumeLayout(False)
        CType(Me.Pict_FlagWin_Team, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureCartonB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureCartonR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
