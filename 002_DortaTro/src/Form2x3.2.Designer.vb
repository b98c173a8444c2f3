Partial Class Form2x3
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2x3))
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.LabelNbVict = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.LabNomH = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Lab3 = New System.Windows.Forms.Label
        Me.Lab2 = New System.Windows.Forms.Label
        Me.Lab1 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Labc3 = New System.Windows.Forms.Label
        Me.Labc2 = New System.Windows.Forms.Label
        Me.Labc1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label134b = New System.Windows.Forms.Label
        Me.Label133b = New System.Windows.Forms.Label
        Me.LabelNbVictb = New System.Windows.Forms.Label
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.LabNomB = New System.Windows.Forms.Label
        Me.Label120b = New System.Windows.Forms.Label
        Me.Label119b = New System.Windows.Forms.Label
        Me.Label118b = New System.Windows.Forms.Label
        Me.Lab3b = New System.Windows.Forms.Label
        Me.Lab2b = New System.Windows.Forms.Label
        Me.Lab1b = New System.Windows.Forms.Label
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Labc300 = New System.Windows.Forms.Label
        Me.Labc200 = New System.Windows.Forms.Label
        Me.Labc100 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.LabVainqueur = New System.Windows.Forms.Label
        Me.Lab1dePouleA = New System.Windows.Forms.Label
        Me.Lab1dePouleB = New System.Windows.Forms.Label
        Me.LabFinale = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LabOrderMatches = New System.Windows.Forms.Label
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.LabTransfert = New System.Windows.Forms.Label
        Me.LabCalc = New System.Windows.Forms.Label
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.LabFinale2 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.LabFinale3 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.LabClassement = New System.Windows.Forms.Label
        Me.Labelc5d = New System.Windows.Forms.Label
        Me.Labelc5g = New System.Windows.Forms.Label
        Me.Labelc3d = New System.Windows.Forms.Label
        Me.Labelc3g = New System.Windows.Forms.Label
        Me.Labelc2 = New System.Windows.Forms.Label
        Me.Labelc1 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.LabClasAide = New System.Windows.Forms.Label
        Me.LabClasAide2 = New System.Windows.Forms.Label
        Me.LabRGC = New System.Windows.Forms.Label
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DimGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(378, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 41)
        Me.Label6.TabIndex = 1050
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DimGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(461, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 41)
        Me.Label4.TabIndex = 1049
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(543, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 41)
        Me.Label5.TabIndex = 1044
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Navy
        Me.Label134.Location = New System.Drawing.Point(708, 11)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(40, 16)
        Me.Label134.TabIndex = 1043
        Me.Label134.Text = "CLASS."
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.White
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Navy
        Me.Label133.Location = New System.Drawing.Point(633, 30)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(60, 14)
        Me.Label133.TabIndex = 1042
        Me.Label133.Text = "Points"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNbVict
        '
        Me.LabelNbVict.BackColor = System.Drawing.Color.White
        Me.LabelNbVict.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNbVict.ForeColor = System.Drawing.Color.Navy
        Me.LabelNbVict.Location = New System.Drawing.Point(633, 12)
        Me.LabelNbVict.Name = "LabelNbVict"
        Me.LabelNbVict.Size = New System.Drawing.Size(60, 14)
        Me.LabelNbVict.TabIndex = 1041
        Me.LabelNbVict.Text = "Nb Vict."
        Me.LabelNbVict.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(708, 146)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(40, 24)
        Me.TextBox81.TabIndex = 1040
        Me.TextBox81.Text = "C81"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.White
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(708, 102)
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(40, 24)
        Me.TextBox80.TabIndex = 1039
        Me.TextBox80.Text = "C80"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.White
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(708, 60)
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(40, 24)
        Me.TextBox79.TabIndex = 1038
        Me.TextBox79.Text = "C79"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(632, 162)
        Me.TextBox75.Multiline = True
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(60, 13)
        Me.TextBox75.TabIndex = 1037
        Me.TextBox75.Text = "TP75"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.White
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(632, 118)
        Me.TextBox74.Multiline = True
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(60, 13)
        Me.TextBox74.TabIndex = 1036
        Me.TextBox74.Text = "TP74"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.White
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(632, 74)
        Me.TextBox73.Multiline = True
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(60, 13)
        Me.TextBox73.TabIndex = 1035
        Me.TextBox73.Text = "TP73"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.White
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox69.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox69.Location = New System.Drawing.Point(632, 144)
        Me.TextBox69.Multiline = True
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(60, 16)
        Me.TextBox69.TabIndex = 1034
        Me.TextBox69.Text = "TV69"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.White
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox68.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox68.Location = New System.Drawing.Point(632, 100)
        Me.TextBox68.Multiline = True
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(60, 16)
        Me.TextBox68.TabIndex = 1033
        Me.TextBox68.Text = "TV68"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.White
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox67.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox67.Location = New System.Drawing.Point(632, 56)
        Me.TextBox67.Multiline = True
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(60, 16)
        Me.TextBox67.TabIndex = 1032
        Me.TextBox67.Text = "TV67"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Gray
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Location = New System.Drawing.Point(700, 140)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(54, 41)
        Me.Label93.TabIndex = 1031
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Gray
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(700, 96)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(54, 41)
        Me.Label92.TabIndex = 1030
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Gray
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(700, 52)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(54, 41)
        Me.Label91.TabIndex = 1029
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Gray
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Location = New System.Drawing.Point(625, 140)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(72, 41)
        Me.Label87.TabIndex = 1028
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Gray
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Location = New System.Drawing.Point(625, 96)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(72, 41)
        Me.Label86.TabIndex = 1027
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Gray
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Location = New System.Drawing.Point(625, 52)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(72, 41)
        Me.Label85.TabIndex = 1026
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Gray
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(700, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(54, 40)
        Me.Label24.TabIndex = 1025
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(625, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 40)
        Me.Label23.TabIndex = 1024
        '
        'LabNomH
        '
        Me.LabNomH.BackColor = System.Drawing.Color.Gray
        Me.LabNomH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNomH.ForeColor = System.Drawing.Color.Navy
        Me.LabNomH.Location = New System.Drawing.Point(112, 21)
        Me.LabNomH.Name = "LabNomH"
        Me.LabNomH.Size = New System.Drawing.Size(171, 15)
        Me.LabNomH.TabIndex = 1023
        Me.LabNomH.Text = "NOM"
        Me.LabNomH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Yellow
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(571, 29)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(24, 16)
        Me.Label120.TabIndex = 1022
        Me.Label120.Text = "3"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Yellow
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(490, 29)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(24, 16)
        Me.Label119.TabIndex = 1021
        Me.Label119.Text = "1"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Yellow
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(407, 29)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(24, 16)
        Me.Label118.TabIndex = 1020
        Me.Label118.Text = "2"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3
        '
        Me.Lab3.BackColor = System.Drawing.Color.Yellow
        Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3.ForeColor = System.Drawing.Color.Red
        Me.Lab3.Location = New System.Drawing.Point(571, 10)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(24, 20)
        Me.Lab3.TabIndex = 1019
        Me.Lab3.Text = "2"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab2
        '
        Me.Lab2.BackColor = System.Drawing.Color.Yellow
        Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2.ForeColor = System.Drawing.Color.Red
        Me.Lab2.Location = New System.Drawing.Point(490, 10)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(24, 20)
        Me.Lab2.TabIndex = 1018
        Me.Lab2.Text = "3"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.Yellow
        Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1.ForeColor = System.Drawing.Color.Red
        Me.Lab1.Location = New System.Drawing.Point(407, 10)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(24, 20)
        Me.Lab1.TabIndex = 1017
        Me.Lab1.Text = "1"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(553, 160)
        Me.TextBox48.Multiline = True
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(60, 13)
        Me.TextBox48.TabIndex = 1013
        Me.TextBox48.Tag = "%"
        Me.TextBox48.Text = "P48"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(471, 160)
        Me.TextBox47.Multiline = True
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(60, 13)
        Me.TextBox47.TabIndex = 1012
        Me.TextBox47.Tag = "%"
        Me.TextBox47.Text = "P47"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(553, 116)
        Me.TextBox43.Multiline = True
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(60, 13)
        Me.TextBox43.TabIndex = 1011
        Me.TextBox43.Tag = "%"
        Me.TextBox43.Text = "P43"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(388, 116)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(60, 13)
        Me.TextBox42.TabIndex = 1010
        Me.TextBox42.Tag = "%"
        Me.TextBox42.Text = "P42"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(471, 72)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(60, 13)
        Me.TextBox38.TabIndex = 1009
        Me.TextBox38.Tag = "%"
        Me.TextBox38.Text = "P38"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(388, 72)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(60, 13)
        Me.TextBox37.TabIndex = 1008
        Me.TextBox37.Tag = "%"
        Me.TextBox37.Text = "P37"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox18.Location = New System.Drawing.Point(553, 144)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(60, 14)
        Me.TextBox18.TabIndex = 1007
        Me.TextBox18.Text = "V18"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox17.Location = New System.Drawing.Point(471, 144)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(60, 14)
        Me.TextBox17.TabIndex = 1006
        Me.TextBox17.Text = "V17"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox13.Location = New System.Drawing.Point(553, 100)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(60, 14)
        Me.TextBox13.TabIndex = 1005
        Me.TextBox13.Text = "V13"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox12.Location = New System.Drawing.Point(388, 100)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(60, 14)
        Me.TextBox12.TabIndex = 1004
        Me.TextBox12.Text = "V12"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox8.Location = New System.Drawing.Point(471, 56)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 14)
        Me.TextBox8.TabIndex = 1003
        Me.TextBox8.Text = "V8"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox7.Location = New System.Drawing.Point(388, 56)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(60, 14)
        Me.TextBox7.TabIndex = 1002
        Me.TextBox7.Text = "V7"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(32, 144)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(336, 31)
        Me.TextBox3.TabIndex = 1001
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(32, 100)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(336, 31)
        Me.TextBox2.TabIndex = 1000
        Me.TextBox2.Text = "TextBox2"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.LightGray
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(543, 96)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 41)
        Me.Label42.TabIndex = 999
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.LightGray
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(543, 140)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 41)
        Me.Label37.TabIndex = 998
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.LightGray
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(461, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 41)
        Me.Label36.TabIndex = 997
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightGray
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(461, 140)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 41)
        Me.Label26.TabIndex = 996
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightGray
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(378, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 41)
        Me.Label25.TabIndex = 995
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.LightGray
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(378, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 41)
        Me.Label32.TabIndex = 994
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gray
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(543, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 40)
        Me.Label10.TabIndex = 993
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gray
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(461, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 40)
        Me.Label9.TabIndex = 992
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gray
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(378, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 40)
        Me.Label8.TabIndex = 991
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gray
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(24, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(352, 40)
        Me.Label7.TabIndex = 990
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(24, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 41)
        Me.Label3.TabIndex = 989
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(24, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 41)
        Me.Label2.TabIndex = 988
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(32, 56)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(336, 31)
        Me.TextBox1.TabIndex = 987
        Me.TextBox1.Text = "TextBox1"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(24, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 41)
        Me.Label1.TabIndex = 986
        '
        'Labc3
        '
        Me.Labc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labc3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Labc3.Location = New System.Drawing.Point(0, 148)
        Me.Labc3.Name = "Labc3"
        Me.Labc3.Size = New System.Drawing.Size(24, 25)
        Me.Labc3.TabIndex = 1016
        Me.Labc3.Text = "3"
        Me.Labc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labc2
        '
        Me.Labc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labc2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Labc2.Location = New System.Drawing.Point(0, 104)
        Me.Labc2.Name = "Labc2"
        Me.Labc2.Size = New System.Drawing.Size(24, 25)
        Me.Labc2.TabIndex = 1015
        Me.Labc2.Text = "2"
        Me.Labc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labc1
        '
        Me.Labc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labc1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Labc1.Location = New System.Drawing.Point(0, 60)
        Me.Labc1.Name = "Labc1"
        Me.Labc1.Size = New System.Drawing.Size(24, 25)
        Me.Labc1.TabIndex = 1014
        Me.Labc1.Text = "1"
        Me.Labc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DimGray
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(378, 318)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 41)
        Me.Label11.TabIndex = 1111
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.DimGray
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(461, 274)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 41)
        Me.Label12.TabIndex = 1110
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.DimGray
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(543, 230)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 41)
        Me.Label13.TabIndex = 1109
        '
        'Label134b
        '
        Me.Label134b.BackColor = System.Drawing.Color.White
        Me.Label134b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label134b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134b.ForeColor = System.Drawing.Color.Navy
        Me.Label134b.Location = New System.Drawing.Point(708, 189)
        Me.Label134b.Name = "Label134b"
        Me.Label134b.Size = New System.Drawing.Size(40, 16)
        Me.Label134b.TabIndex = 1108
        Me.Label134b.Text = "CLASS."
        Me.Label134b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133b
        '
        Me.Label133b.BackColor = System.Drawing.Color.White
        Me.Label133b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133b.ForeColor = System.Drawing.Color.Navy
        Me.Label133b.Location = New System.Drawing.Point(633, 208)
        Me.Label133b.Name = "Label133b"
        Me.Label133b.Size = New System.Drawing.Size(60, 14)
        Me.Label133b.TabIndex = 1107
        Me.Label133b.Text = "Points"
        Me.Label133b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNbVictb
        '
        Me.LabelNbVictb.BackColor = System.Drawing.Color.White
        Me.LabelNbVictb.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNbVictb.ForeColor = System.Drawing.Color.Navy
        Me.LabelNbVictb.Location = New System.Drawing.Point(633, 190)
        Me.LabelNbVictb.Name = "LabelNbVictb"
        Me.LabelNbVictb.Size = New System.Drawing.Size(60, 14)
        Me.LabelNbVictb.TabIndex = 1106
        Me.LabelNbVictb.Text = "Nb Vict."
        Me.LabelNbVictb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.White
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(708, 324)
        Me.TextBox181.Multiline = True
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(40, 24)
        Me.TextBox181.TabIndex = 1105
        Me.TextBox181.Text = "C181"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.White
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(708, 280)
        Me.TextBox180.Multiline = True
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(40, 24)
        Me.TextBox180.TabIndex = 1104
        Me.TextBox180.Text = "C180"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.White
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(708, 238)
        Me.TextBox179.Multiline = True
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(40, 24)
        Me.TextBox179.TabIndex = 1103
        Me.TextBox179.Text = "C179"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.White
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(632, 340)
        Me.TextBox175.Multiline = True
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(60, 13)
        Me.TextBox175.TabIndex = 1102
        Me.TextBox175.Text = "TP175"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.White
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(632, 296)
        Me.TextBox174.Multiline = True
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(60, 13)
        Me.TextBox174.TabIndex = 1101
        Me.TextBox174.Text = "TP174"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.White
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(632, 252)
        Me.TextBox173.Multiline = True
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(60, 13)
        Me.TextBox173.TabIndex = 1100
        Me.TextBox173.Text = "TP173"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.White
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox169.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox169.Location = New System.Drawing.Point(632, 322)
        Me.TextBox169.Multiline = True
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(60, 16)
        Me.TextBox169.TabIndex = 1099
        Me.TextBox169.Text = "TV169"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.White
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox168.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox168.Location = New System.Drawing.Point(632, 278)
        Me.TextBox168.Multiline = True
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(60, 16)
        Me.TextBox168.TabIndex = 1098
        Me.TextBox168.Text = "TV168"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.White
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox167.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox167.Location = New System.Drawing.Point(632, 234)
        Me.TextBox167.Multiline = True
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(60, 16)
        Me.TextBox167.TabIndex = 1097
        Me.TextBox167.Text = "TV167"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Gray
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(700, 318)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(54, 41)
        Me.Label17.TabIndex = 1096
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gray
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(700, 274)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 41)
        Me.Label18.TabIndex = 1095
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Gray
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(700, 230)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 41)
        Me.Label19.TabIndex = 1094
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gray
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(625, 318)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 41)
        Me.Label20.TabIndex = 1093
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gray
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(625, 274)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 41)
        Me.Label21.TabIndex = 1092
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Gray
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(625, 230)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 41)
        Me.Label22.TabIndex = 1091
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Gray
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(700, 186)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 40)
        Me.Label27.TabIndex = 1090
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Gray
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(625, 186)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 40)
        Me.Label28.TabIndex = 1089
        '
        'LabNomB
        '
        Me.LabNomB.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LabNomB.BackColor = System.Drawing.Color.Gray
        Me.LabNomB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNomB.ForeColor = System.Drawing.Color.Navy
        Me.LabNomB.Location = New System.Drawing.Point(112, 199)
        Me.LabNomB.Name = "LabNomB"
        Me.LabNomB.Size = New System.Drawing.Size(171, 15)
        Me.LabNomB.TabIndex = 1088
        Me.LabNomB.Text = "NOM"
        Me.LabNomB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120b
        '
        Me.Label120b.BackColor = System.Drawing.Color.Yellow
        Me.Label120b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120b.ForeColor = System.Drawing.Color.Black
        Me.Label120b.Location = New System.Drawing.Point(571, 207)
        Me.Label120b.Name = "Label120b"
        Me.Label120b.Size = New System.Drawing.Size(24, 16)
        Me.Label120b.TabIndex = 1087
        Me.Label120b.Text = "3"
        Me.Label120b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119b
        '
        Me.Label119b.BackColor = System.Drawing.Color.Yellow
        Me.Label119b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119b.ForeColor = System.Drawing.Color.Black
        Me.Label119b.Location = New System.Drawing.Point(490, 207)
        Me.Label119b.Name = "Label119b"
        Me.Label119b.Size = New System.Drawing.Size(24, 16)
        Me.Label119b.TabIndex = 1086
        Me.Label119b.Text = "1"
        Me.Label119b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118b
        '
        Me.Label118b.BackColor = System.Drawing.Color.Yellow
        Me.Label118b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118b.ForeColor = System.Drawing.Color.Black
        Me.Label118b.Location = New System.Drawing.Point(407, 207)
        Me.Label118b.Name = "Label118b"
        Me.Label118b.Size = New System.Drawing.Size(24, 16)
        Me.Label118b.TabIndex = 1085
        Me.Label118b.Text = "2"
        Me.Label118b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3b
        '
        Me.Lab3b.BackColor = System.Drawing.Color.Yellow
        Me.Lab3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3b.ForeColor = System.Drawing.Color.Red
        Me.Lab3b.Location = New System.Drawing.Point(571, 188)
        Me.Lab3b.Name = "Lab3b"
        Me.Lab3b.Size = New System.Drawing.Size(24, 21)
        Me.Lab3b.TabIndex = 1084
        Me.Lab3b.Text = "2"
        Me.Lab3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab2b
        '
        Me.Lab2b.BackColor = System.Drawing.Color.Yellow
        Me.Lab2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2b.ForeColor = System.Drawing.Color.Red
        Me.Lab2b.Location = New System.Drawing.Point(490, 188)
        Me.Lab2b.Name = "Lab2b"
        Me.Lab2b.Size = New System.Drawing.Size(24, 21)
        Me.Lab2b.TabIndex = 1083
        Me.Lab2b.Text = "3"
        Me.Lab2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab1b
        '
        Me.Lab1b.BackColor = System.Drawing.Color.Yellow
        Me.Lab1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1b.ForeColor = System.Drawing.Color.Red
        Me.Lab1b.Location = New System.Drawing.Point(407, 188)
        Me.Lab1b.Name = "Lab1b"
        Me.Lab1b.Size = New System.Drawing.Size(24, 21)
        Me.Lab1b.TabIndex = 1082
        Me.Lab1b.Text = "1"
        Me.Lab1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.White
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(553, 338)
        Me.TextBox148.Multiline = True
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(60, 13)
        Me.TextBox148.TabIndex = 1078
        Me.TextBox148.Tag = "%"
        Me.TextBox148.Text = "P148"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.White
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(471, 338)
        Me.TextBox147.Multiline = True
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(60, 13)
        Me.TextBox147.TabIndex = 1077
        Me.TextBox147.Tag = "%"
        Me.TextBox147.Text = "P147"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.White
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(553, 294)
        Me.TextBox143.Multiline = True
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(60, 13)
        Me.TextBox143.TabIndex = 1076
        Me.TextBox143.Tag = "%"
        Me.TextBox143.Text = "P143"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.White
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(388, 294)
        Me.TextBox142.Multiline = True
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(60, 13)
        Me.TextBox142.TabIndex = 1075
        Me.TextBox142.Tag = "%"
        Me.TextBox142.Text = "P142"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.White
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(471, 250)
        Me.TextBox138.Multiline = True
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(60, 13)
        Me.TextBox138.TabIndex = 1074
        Me.TextBox138.Tag = "%"
        Me.TextBox138.Text = "P138"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.White
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(388, 250)
        Me.TextBox137.Multiline = True
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(60, 13)
        Me.TextBox137.TabIndex = 1073
        Me.TextBox137.Text = "P137"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox118.Location = New System.Drawing.Point(553, 322)
        Me.TextBox118.Multiline = True
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(60, 14)
        Me.TextBox118.TabIndex = 1072
        Me.TextBox118.Text = "V118"
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox117.Location = New System.Drawing.Point(471, 322)
        Me.TextBox117.Multiline = True
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(60, 14)
        Me.TextBox117.TabIndex = 1071
        Me.TextBox117.Text = "V117"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox113.Location = New System.Drawing.Point(553, 278)
        Me.TextBox113.Multiline = True
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(60, 14)
        Me.TextBox113.TabIndex = 1070
        Me.TextBox113.Text = "V113"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.White
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox112.Location = New System.Drawing.Point(388, 278)
        Me.TextBox112.Multiline = True
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(60, 14)
        Me.TextBox112.TabIndex = 1069
        Me.TextBox112.Text = "V112"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.White
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox108.Location = New System.Drawing.Point(471, 234)
        Me.TextBox108.Multiline = True
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(60, 14)
        Me.TextBox108.TabIndex = 1068
        Me.TextBox108.Text = "V108"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.White
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox107.Location = New System.Drawing.Point(388, 234)
        Me.TextBox107.Multiline = True
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(60, 14)
        Me.TextBox107.TabIndex = 1067
        Me.TextBox107.Text = "V107"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.White
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(32, 322)
        Me.TextBox103.Multiline = True
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(336, 31)
        Me.TextBox103.TabIndex = 1066
        Me.TextBox103.Text = "TextBox103"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.White
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(32, 278)
        Me.TextBox102.Multiline = True
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(336, 31)
        Me.TextBox102.TabIndex = 1065
        Me.TextBox102.Text = "TextBox102"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.LightGray
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(543, 274)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 41)
        Me.Label39.TabIndex = 1064
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightGray
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(543, 318)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 41)
        Me.Label40.TabIndex = 1063
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.LightGray
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(461, 230)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 41)
        Me.Label41.TabIndex = 1062
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.LightGray
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(461, 318)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 41)
        Me.Label43.TabIndex = 1061
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.LightGray
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(378, 274)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 41)
        Me.Label44.TabIndex = 1060
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.LightGray
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(378, 230)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 41)
        Me.Label45.TabIndex = 1059
        Me.Label45.Tag = "%"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Gray
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(543, 186)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 40)
        Me.Label46.TabIndex = 1058
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Gray
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(461, 186)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 40)
        Me.Label47.TabIndex = 1057
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Gray
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(378, 186)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 40)
        Me.Label48.TabIndex = 1056
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Gray
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(24, 186)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(352, 40)
        Me.Label49.TabIndex = 1055
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightGray
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(24, 318)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(352, 41)
        Me.Label50.TabIndex = 1054
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightGray
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(24, 274)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(352, 41)
        Me.Label51.TabIndex = 1053
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.White
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(32, 234)
        Me.TextBox100.Multiline = True
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(336, 31)
        Me.TextBox100.TabIndex = 1052
        Me.TextBox100.Text = "TextBox100"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.LightGray
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(24, 230)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(352, 41)
        Me.Label52.TabIndex = 1051
        '
        'Labc300
        '
        Me.Labc300.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labc300.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Labc300.Location = New System.Drawing.Point(0, 326)
        Me.Labc300.Name = "Labc300"
        Me.Labc300.Size = New System.Drawing.Size(24, 25)
        Me.Labc300.TabIndex = 1081
        Me.Labc300.Text = "3"
        Me.Labc300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labc200
        '
        Me.Labc200.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labc200.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Labc200.Location = New System.Drawing.Point(0, 280)
        Me.Labc200.Name = "Labc200"
        Me.Labc200.Size = New System.Drawing.Size(24, 25)
        Me.Labc200.TabIndex = 1080
        Me.Labc200.Text = "2"
        Me.Labc200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labc100
        '
        Me.Labc100.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labc100.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Labc100.Location = New System.Drawing.Point(0, 238)
        Me.Labc100.Name = "Labc100"
        Me.Labc100.Size = New System.Drawing.Size(24, 25)
        Me.Labc100.TabIndex = 1079
        Me.Labc100.Text = "1"
        Me.Labc100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label56.Location = New System.Drawing.Point(760, 88)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 25)
        Me.Label56.TabIndex = 1112
        Me.Label56.Text = "A"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label57.Location = New System.Drawing.Point(760, 262)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 25)
        Me.Label57.TabIndex = 1113
        Me.Label57.Text = "B"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.CausesValidation = False
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(27, 378)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(328, 18)
        Me.TextBox34.TabIndex = 1114
        Me.TextBox34.Text = "TextBox34TextBox34TextBox34TextBox34TextBox34TextBox34"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.CausesValidation = False
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(27, 422)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(328, 18)
        Me.TextBox35.TabIndex = 1115
        Me.TextBox35.Text = "TextBox35TextBox35TextBox35TextBox35TextBox35TextBox35"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.White
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.CausesValidation = False
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(160, 400)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(362, 18)
        Me.TextBox36.TabIndex = 1116
        Me.TextBox36.Text = "TextBox36TextBox36TextBox36TextBox36TextBox36TextBox36"
        '
        'LabVainqueur
        '
        Me.LabVainqueur.BackColor = System.Drawing.Color.Transparent
        Me.LabVainqueur.CausesValidation = False
        Me.LabVainqueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabVainqueur.ForeColor = System.Drawing.Color.Navy
        Me.LabVainqueur.Location = New System.Drawing.Point(696, 430)
        Me.LabVainqueur.Name = "LabVainqueur"
        Me.LabVainqueur.Size = New System.Drawing.Size(86, 10)
        Me.LabVainqueur.TabIndex = 1130
        Me.LabVainqueur.Text = "VAINQUEUR"
        Me.LabVainqueur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab1dePouleA
        '
        Me.Lab1dePouleA.BackColor = System.Drawing.Color.DarkGray
        Me.Lab1dePouleA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1dePouleA.ForeColor = System.Drawing.Color.Navy
        Me.Lab1dePouleA.Location = New System.Drawing.Point(28, 361)
        Me.Lab1dePouleA.Name = "Lab1dePouleA"
        Me.Lab1dePouleA.Size = New System.Drawing.Size(258, 16)
        Me.Lab1dePouleA.TabIndex = 1131
        Me.Lab1dePouleA.Text = "1er de la poule A"
        Me.Lab1dePouleA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lab1dePouleA.Visible = False
        '
        'Lab1dePouleB
        '
        Me.Lab1dePouleB.BackColor = System.Drawing.SystemColors.Control
        Me.Lab1dePouleB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1dePouleB.ForeColor = System.Drawing.Color.Navy
        Me.Lab1dePouleB.Location = New System.Drawing.Point(28, 445)
        Me.Lab1dePouleB.Name = "Lab1dePouleB"
        Me.Lab1dePouleB.Size = New System.Drawing.Size(258, 14)
        Me.Lab1dePouleB.TabIndex = 1132
        Me.Lab1dePouleB.Text = "1er de la poule B"
        Me.Lab1dePouleB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lab1dePouleB.Visible = False
        '
        'LabFinale
        '
        Me.LabFinale.BackColor = System.Drawing.Color.Yellow
        Me.LabFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabFinale.ForeColor = System.Drawing.Color.Red
        Me.LabFinale.Location = New System.Drawing.Point(132, 398)
        Me.LabFinale.Name = "LabFinale"
        Me.LabFinale.Size = New System.Drawing.Size(24, 21)
        Me.LabFinale.TabIndex = 1133
        Me.LabFinale.Text = "F"
        Me.LabFinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.CausesValidation = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(38, 400)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(90, 18)
        Me.TextBox4.TabIndex = 1134
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(24, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(729, 3)
        Me.Label14.TabIndex = 1135
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(18, 589)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(384, 25)
        Me.Label15.TabIndex = 1136
        Me.Label15.Text = "1A x 2A  -  1B x 2B  -  3A x 1A  -  3B x 1B  -  2A x 3A  -  2B x 3B "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabOrderMatches
        '
        Me.LabOrderMatches.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabOrderMatches.Location = New System.Drawing.Point(112, 573)
        Me.LabOrderMatches.Name = "LabOrderMatches"
        Me.LabOrderMatches.Size = New System.Drawing.Size(150, 16)
        Me.LabOrderMatches.TabIndex = 1137
        Me.LabOrderMatches.Text = "Ordre des rencontres"
        Me.LabOrderMatches.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.Location = New System.Drawing.Point(712, 386)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintIcon.TabIndex = 1138
        Me.PictPrintIcon.TabStop = False
        '
        'LabTransfert
        '
        Me.LabTransfert.Location = New System.Drawing.Point(136, 362)
        Me.LabTransfert.Name = "LabTransfert"
        Me.LabTransfert.Size = New System.Drawing.Size(477, 15)
        Me.LabTransfert.TabIndex = 1139
        Me.LabTransfert.Text = "Placer les finalistes par simple clic "
        Me.LabTransfert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabCalc
        '
        Me.LabCalc.Location = New System.Drawing.Point(527, 362)
        Me.LabCalc.Name = "LabCalc"
        Me.LabCalc.Size = New System.Drawing.Size(232, 15)
        Me.LabCalc.TabIndex = 1142
        Me.LabCalc.Text = "Classement = Clic sur CLASS"
        Me.LabCalc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(670, 389)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 1143
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        Me.ButRéseau.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.CausesValidation = False
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(38, 484)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(90, 18)
        Me.TextBox5.TabIndex = 1151
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabFinale2
        '
        Me.LabFinale2.BackColor = System.Drawing.Color.Yellow
        Me.LabFinale2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabFinale2.ForeColor = System.Drawing.Color.Red
        Me.LabFinale2.Location = New System.Drawing.Point(132, 482)
        Me.LabFinale2.Name = "LabFinale2"
        Me.LabFinale2.Size = New System.Drawing.Size(24, 21)
        Me.LabFinale2.TabIndex = 1150
        Me.LabFinale2.Text = "F"
        Me.LabFinale2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.CausesValidation = False
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Navy
        Me.Label29.Location = New System.Drawing.Point(436, 387)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(86, 10)
        Me.Label29.TabIndex = 1147
        Me.Label29.Text = "VAINQUEUR"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.CausesValidation = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(160, 484)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(362, 18)
        Me.TextBox6.TabIndex = 1146
        Me.TextBox6.Text = "TextBox6TextBox6TextBox6TextBox6TextBox6TextBox6"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.CausesValidation = False
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(27, 506)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(328, 18)
        Me.TextBox9.TabIndex = 1145
        Me.TextBox9.Text = "TextBox9TextBox9TextBox9TextBox9TextBox9TextBox9"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.CausesValidation = False
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(27, 462)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(328, 18)
        Me.TextBox10.TabIndex = 1144
        Me.TextBox10.Text = "TextBox10TextBox10TextBox10TextBox10TextBox10TextBox10"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.DarkGray
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Navy
        Me.Label30.Location = New System.Drawing.Point(28, 524)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(258, 14)
        Me.Label30.TabIndex = 1149
        Me.Label30.Text = "1er de la poule B"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.DarkGray
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(28, 445)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(258, 16)
        Me.Label31.TabIndex = 1148
        Me.Label31.Text = "1er de la poule A"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.CausesValidation = False
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(298, 442)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(90, 18)
        Me.TextBox11.TabIndex = 1154
        Me.TextBox11.Text = "TextBox11"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabFinale3
        '
        Me.LabFinale3.BackColor = System.Drawing.Color.Yellow
        Me.LabFinale3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabFinale3.ForeColor = System.Drawing.Color.Red
        Me.LabFinale3.Location = New System.Drawing.Point(392, 441)
        Me.LabFinale3.Name = "LabFinale3"
        Me.LabFinale3.Size = New System.Drawing.Size(24, 21)
        Me.LabFinale3.TabIndex = 1153
        Me.LabFinale3.Text = "F"
        Me.LabFinale3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.CausesValidation = False
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(420, 442)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(362, 18)
        Me.TextBox14.TabIndex = 1152
        Me.TextBox14.Text = "TextBox14TextBox14TextBox14TextBox14TextBox14TextBox14"
        '
        'LabClassement
        '
        Me.LabClassement.BackColor = System.Drawing.Color.Transparent
        Me.LabClassement.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClassement.ForeColor = System.Drawing.Color.Navy
        Me.LabClassement.Location = New System.Drawing.Point(542, 486)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(134, 17)
        Me.LabClassement.TabIndex = 1167
        Me.LabClassement.Text = "CLASSEMENT"
        Me.LabClassement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelc5d
        '
        Me.Labelc5d.BackColor = System.Drawing.Color.Transparent
        Me.Labelc5d.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc5d.ForeColor = System.Drawing.Color.Navy
        Me.Labelc5d.Location = New System.Drawing.Point(401, 602)
        Me.Labelc5d.Name = "Labelc5d"
        Me.Labelc5d.Size = New System.Drawing.Size(18, 10)
        Me.Labelc5d.TabIndex = 1166
        Me.Labelc5d.Text = "5-"
        Me.Labelc5d.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc5g
        '
        Me.Labelc5g.BackColor = System.Drawing.Color.Transparent
        Me.Labelc5g.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc5g.ForeColor = System.Drawing.Color.Navy
        Me.Labelc5g.Location = New System.Drawing.Point(401, 582)
        Me.Labelc5g.Name = "Labelc5g"
        Me.Labelc5g.Size = New System.Drawing.Size(18, 10)
        Me.Labelc5g.TabIndex = 1165
        Me.Labelc5g.Text = "5-"
        Me.Labelc5g.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc3d
        '
        Me.Labelc3d.BackColor = System.Drawing.Color.Transparent
        Me.Labelc3d.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc3d.ForeColor = System.Drawing.Color.Navy
        Me.Labelc3d.Location = New System.Drawing.Point(401, 565)
        Me.Labelc3d.Name = "Labelc3d"
        Me.Labelc3d.Size = New System.Drawing.Size(18, 10)
        Me.Labelc3d.TabIndex = 1164
        Me.Labelc3d.Text = "3-"
        Me.Labelc3d.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc3g
        '
        Me.Labelc3g.BackColor = System.Drawing.Color.Transparent
        Me.Labelc3g.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc3g.ForeColor = System.Drawing.Color.Navy
        Me.Labelc3g.Location = New System.Drawing.Point(401, 548)
        Me.Labelc3g.Name = "Labelc3g"
        Me.Labelc3g.Size = New System.Drawing.Size(18, 10)
        Me.Labelc3g.TabIndex = 1163
        Me.Labelc3g.Text = "3-"
        Me.Labelc3g.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc2
        '
        Me.Labelc2.BackColor = System.Drawing.Color.Transparent
        Me.Labelc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc2.ForeColor = System.Drawing.Color.Navy
        Me.Labelc2.Location = New System.Drawing.Point(401, 528)
        Me.Labelc2.Name = "Labelc2"
        Me.Labelc2.Size = New System.Drawing.Size(18, 10)
        Me.Labelc2.TabIndex = 1162
        Me.Labelc2.Text = "2-"
        Me.Labelc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc1
        '
        Me.Labelc1.BackColor = System.Drawing.Color.Transparent
        Me.Labelc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc1.ForeColor = System.Drawing.Color.Navy
        Me.Labelc1.Location = New System.Drawing.Point(401, 511)
        Me.Labelc1.Name = "Labelc1"
        Me.Labelc1.Size = New System.Drawing.Size(18, 10)
        Me.Labelc1.TabIndex = 1161
        Me.Labelc1.Text = "1-"
        Me.Labelc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.CausesValidation = False
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(423, 599)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(359, 18)
        Me.TextBox46.TabIndex = 1160
        Me.TextBox46.Text = "TextBox46"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.CausesValidation = False
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(423, 580)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(359, 18)
        Me.TextBox45.TabIndex = 1159
        Me.TextBox45.Text = "TextBox45"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox44.CausesValidation = False
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(423, 561)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(359, 18)
        Me.TextBox44.TabIndex = 1158
        Me.TextBox44.Text = "TextBox44"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.CausesValidation = False
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(423, 542)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(359, 18)
        Me.TextBox41.TabIndex = 1157
        Me.TextBox41.Text = "TextBox41"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.White
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.CausesValidation = False
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(423, 523)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(359, 18)
        Me.TextBox40.TabIndex = 1156
        Me.TextBox40.Text = "TextBox40"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.White
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.CausesValidation = False
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(423, 504)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(359, 18)
        Me.TextBox39.TabIndex = 1155
        Me.TextBox39.Text = "TextBox39"
        '
        'LabClasAide
        '
        Me.LabClasAide.BackColor = System.Drawing.Color.White
        Me.LabClasAide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabClasAide.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClasAide.ForeColor = System.Drawing.Color.Navy
        Me.LabClasAide.Location = New System.Drawing.Point(718, 29)
        Me.LabClasAide.Name = "LabClasAide"
        Me.LabClasAide.Size = New System.Drawing.Size(20, 16)
        Me.LabClasAide.TabIndex = 1168
        Me.LabClasAide.Text = "?"
        Me.LabClasAide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabClasAide2
        '
        Me.LabClasAide2.BackColor = System.Drawing.Color.White
        Me.LabClasAide2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabClasAide2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClasAide2.ForeColor = System.Drawing.Color.Navy
        Me.LabClasAide2.Location = New System.Drawing.Point(718, 207)
        Me.LabClasAide2.Name = "LabClasAide2"
        Me.LabClasAide2.Size = New System.Drawing.Size(20, 16)
        Me.LabClasAide2.TabIndex = 1169
        Me.LabClasAide2.Text = "?"
        Me.LabClasAide2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabRGC
        '
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGC.ForeColor = System.Drawing.Color.Green
        Me.LabRGC.Location = New System.Drawing.Point(622, 393)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(36, 14)
        Me.LabRGC.TabIndex = 1170
        Me.LabRGC.Text = "RGC"
        Me.LabRGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form2x3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(792, 622)
        Me.Controls.Add(Me.LabRGC)
        Me.Controls.Add(Me.LabClasAide2)
        Me.Controls.Add(Me.LabClasAide)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.LabClassement)
        Me.Controls.Add(Me.Labelc5d)
        Me.Controls.Add(Me.Labelc5g)
        Me.Controls.Add(Me.Labelc3d)
        Me.Controls.Add(Me.Labelc3g)
        Me.Controls.Add(Me.Labelc2)
        Me.Controls.Add(Me.Labelc1)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.LabFinale3)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.LabFinale2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.LabCalc)
        Me.Controls.Add(Me.LabTransfert)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.LabOrderMatches)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.LabFinale)
        Me.Controls.Add(Me.LabVainqueur)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label134b)
        Me.Controls.Add(Me.Label133b)
        Me.Controls.Add(Me.LabelNbVictb)
        Me.Controls.Add(Me.TextBox181)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.LabNomB)
        Me.Controls.Add(Me.Label120b)
        Me.Controls.Add(Me.Label119b)
        Me.Controls.Add(Me.Label118b)
        Me.Controls.Add(Me.Lab3b)
        Me.Controls.Add(Me.Lab2b)
        Me.Controls.Add(Me.Lab1b)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox138)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Labc300)
        Me.Controls.Add(Me.Labc200)
        Me.Controls.Add(Me.Labc100)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.LabelNbVict)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.LabNomH)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Lab3)
        Me.Controls.Add(Me.Lab2)
        Me.Controls.Add(Me.Lab1)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Labc3)
        Me.Controls.Add(Me.Labc2)
        Me.Controls.Add(Me.Labc1)
        Me.Controls.Add(Me.Lab1dePouleB)
        Me.Controls.Add(Me.Lab1dePouleA)
        Me.Name = "Form2x3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2x3"
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
