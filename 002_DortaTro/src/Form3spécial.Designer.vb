<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3spécial
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3spécial))
        Me.ButRéseau = New System.Windows.Forms.Button()
        Me.LabRGC = New System.Windows.Forms.Label()
        Me.LabCalc = New System.Windows.Forms.Label()
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabRepos2 = New System.Windows.Forms.Label()
        Me.LabRepos1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.Labelc3g = New System.Windows.Forms.Label()
        Me.Labelc2 = New System.Windows.Forms.Label()
        Me.Labelc1 = New System.Windows.Forms.Label()
        Me.LabClassement = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.LabelNbVict = New System.Windows.Forms.Label()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabNom = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Lab3 = New System.Windows.Forms.Label()
        Me.Lab2 = New System.Windows.Forms.Label()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.LabClasAide = New System.Windows.Forms.Label()
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(731, 421)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 1221
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        Me.ButRéseau.Visible = False
        '
        'LabRGC
        '
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGC.ForeColor = System.Drawing.Color.Green
        Me.LabRGC.Location = New System.Drawing.Point(397, 349)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(36, 14)
        Me.LabRGC.TabIndex = 1220
        Me.LabRGC.Text = "PTS"
        Me.LabRGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabCalc
        '
        Me.LabCalc.Location = New System.Drawing.Point(516, 329)
        Me.LabCalc.Name = "LabCalc"
        Me.LabCalc.Size = New System.Drawing.Size(260, 24)
        Me.LabCalc.TabIndex = 1219
        Me.LabCalc.Text = "Classement = Clic sur CLASS"
        Me.LabCalc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.Location = New System.Drawing.Point(668, 417)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintIcon.TabIndex = 1218
        Me.PictPrintIcon.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DimGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(356, 273)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 48)
        Me.Label6.TabIndex = 1217
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DimGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(456, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 48)
        Me.Label4.TabIndex = 1216
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(544, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(4, 220)
        Me.Label15.TabIndex = 1215
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(445, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(4, 220)
        Me.Label14.TabIndex = 1214
        '
        'LabRepos2
        '
        Me.LabRepos2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRepos2.ForeColor = System.Drawing.Color.Red
        Me.LabRepos2.Location = New System.Drawing.Point(508, 81)
        Me.LabRepos2.Name = "LabRepos2"
        Me.LabRepos2.Size = New System.Drawing.Size(74, 17)
        Me.LabRepos2.TabIndex = 1213
        Me.LabRepos2.Text = "Repos"
        Me.LabRepos2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabRepos1
        '
        Me.LabRepos1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRepos1.ForeColor = System.Drawing.Color.Red
        Me.LabRepos1.Location = New System.Drawing.Point(408, 81)
        Me.LabRepos1.Name = "LabRepos1"
        Me.LabRepos1.Size = New System.Drawing.Size(74, 17)
        Me.LabRepos1.TabIndex = 1212
        Me.LabRepos1.Text = "Repos"
        Me.LabRepos1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(556, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 48)
        Me.Label5.TabIndex = 1211
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(196, 445)
        Me.TextBox87.Multiline = True
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(441, 16)
        Me.TextBox87.TabIndex = 1210
        Me.TextBox87.Text = "TextBox87"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.White
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(196, 425)
        Me.TextBox86.Multiline = True
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(441, 16)
        Me.TextBox86.TabIndex = 1209
        Me.TextBox86.Text = "TextBox86"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.White
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(196, 405)
        Me.TextBox85.Multiline = True
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(441, 16)
        Me.TextBox85.TabIndex = 1208
        Me.TextBox85.Text = "TextBox85"
        '
        'Labelc3g
        '
        Me.Labelc3g.BackColor = System.Drawing.Color.Transparent
        Me.Labelc3g.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc3g.ForeColor = System.Drawing.Color.Navy
        Me.Labelc3g.Location = New System.Drawing.Point(180, 449)
        Me.Labelc3g.Name = "Labelc3g"
        Me.Labelc3g.Size = New System.Drawing.Size(16, 10)
        Me.Labelc3g.TabIndex = 1207
        Me.Labelc3g.Text = "3-"
        Me.Labelc3g.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc2
        '
        Me.Labelc2.BackColor = System.Drawing.Color.Transparent
        Me.Labelc2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc2.ForeColor = System.Drawing.Color.Navy
        Me.Labelc2.Location = New System.Drawing.Point(180, 433)
        Me.Labelc2.Name = "Labelc2"
        Me.Labelc2.Size = New System.Drawing.Size(16, 10)
        Me.Labelc2.TabIndex = 1206
        Me.Labelc2.Text = "2-"
        Me.Labelc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc1
        '
        Me.Labelc1.BackColor = System.Drawing.Color.Transparent
        Me.Labelc1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc1.ForeColor = System.Drawing.Color.Navy
        Me.Labelc1.Location = New System.Drawing.Point(180, 409)
        Me.Labelc1.Name = "Labelc1"
        Me.Labelc1.Size = New System.Drawing.Size(16, 10)
        Me.Labelc1.TabIndex = 1205
        Me.Labelc1.Text = "1-"
        Me.Labelc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabClassement
        '
        Me.LabClassement.BackColor = System.Drawing.Color.Transparent
        Me.LabClassement.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClassement.ForeColor = System.Drawing.Color.Navy
        Me.LabClassement.Location = New System.Drawing.Point(326, 384)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(172, 16)
        Me.LabClassement.TabIndex = 1204
        Me.LabClassement.Text = "CLASSEMENT"
        Me.LabClassement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Navy
        Me.Label134.Location = New System.Drawing.Point(728, 116)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(40, 16)
        Me.Label134.TabIndex = 1203
        Me.Label134.Text = "CLASS."
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.White
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Navy
        Me.Label133.Location = New System.Drawing.Point(651, 142)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(60, 16)
        Me.Label133.TabIndex = 1202
        Me.Label133.Text = "Points"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNbVict
        '
        Me.LabelNbVict.BackColor = System.Drawing.Color.White
        Me.LabelNbVict.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNbVict.ForeColor = System.Drawing.Color.Navy
        Me.LabelNbVict.Location = New System.Drawing.Point(651, 116)
        Me.LabelNbVict.Name = "LabelNbVict"
        Me.LabelNbVict.Size = New System.Drawing.Size(60, 16)
        Me.LabelNbVict.TabIndex = 1201
        Me.LabelNbVict.Text = "Nb Vict."
        Me.LabelNbVict.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(730, 285)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(40, 24)
        Me.TextBox81.TabIndex = 1200
        Me.TextBox81.Text = "C81"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.White
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(730, 233)
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(40, 24)
        Me.TextBox80.TabIndex = 1199
        Me.TextBox80.Text = "C80"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.White
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(730, 181)
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(40, 24)
        Me.TextBox79.TabIndex = 1198
        Me.TextBox79.Text = "C79"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(651, 299)
        Me.TextBox75.Multiline = True
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(60, 16)
        Me.TextBox75.TabIndex = 1197
        Me.TextBox75.Text = "TP75"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.White
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(651, 248)
        Me.TextBox74.Multiline = True
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(60, 16)
        Me.TextBox74.TabIndex = 1196
        Me.TextBox74.Text = "TP74"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.White
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(651, 196)
        Me.TextBox73.Multiline = True
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(60, 16)
        Me.TextBox73.TabIndex = 1195
        Me.TextBox73.Text = "TP73"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.White
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox69.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox69.Location = New System.Drawing.Point(651, 279)
        Me.TextBox69.Multiline = True
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(60, 16)
        Me.TextBox69.TabIndex = 1194
        Me.TextBox69.Text = "TV69"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.White
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox68.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox68.Location = New System.Drawing.Point(651, 227)
        Me.TextBox68.Multiline = True
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(60, 16)
        Me.TextBox68.TabIndex = 1193
        Me.TextBox68.Text = "TV68"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.White
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox67.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox67.Location = New System.Drawing.Point(651, 176)
        Me.TextBox67.Multiline = True
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(60, 16)
        Me.TextBox67.TabIndex = 1192
        Me.TextBox67.Text = "TV67"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Gray
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Location = New System.Drawing.Point(722, 273)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(54, 48)
        Me.Label93.TabIndex = 1191
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Gray
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(722, 221)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(54, 48)
        Me.Label92.TabIndex = 1190
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Gray
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(722, 169)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(54, 48)
        Me.Label91.TabIndex = 1189
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Gray
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Location = New System.Drawing.Point(644, 273)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(72, 48)
        Me.Label87.TabIndex = 1188
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Gray
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Location = New System.Drawing.Point(644, 221)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(72, 48)
        Me.Label86.TabIndex = 1187
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Gray
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Location = New System.Drawing.Point(644, 169)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(72, 48)
        Me.Label85.TabIndex = 1186
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Gray
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(722, 105)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(54, 60)
        Me.Label24.TabIndex = 1185
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Gray
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(644, 105)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 60)
        Me.Label23.TabIndex = 1184
        '
        'LabNom
        '
        Me.LabNom.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNom.ForeColor = System.Drawing.Color.Navy
        Me.LabNom.Location = New System.Drawing.Point(96, 131)
        Me.LabNom.Name = "LabNom"
        Me.LabNom.Size = New System.Drawing.Size(196, 20)
        Me.LabNom.TabIndex = 1183
        Me.LabNom.Text = "NOM"
        Me.LabNom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Yellow
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(585, 132)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(24, 29)
        Me.Label120.TabIndex = 1182
        Me.Label120.Text = "3"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Yellow
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(484, 132)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(24, 29)
        Me.Label119.TabIndex = 1181
        Me.Label119.Text = "1"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Yellow
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(384, 132)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(24, 29)
        Me.Label118.TabIndex = 1180
        Me.Label118.Text = "2"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3
        '
        Me.Lab3.BackColor = System.Drawing.Color.Yellow
        Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3.ForeColor = System.Drawing.Color.Red
        Me.Lab3.Location = New System.Drawing.Point(585, 109)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(24, 26)
        Me.Lab3.TabIndex = 1179
        Me.Lab3.Text = "2"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab2
        '
        Me.Lab2.BackColor = System.Drawing.Color.Yellow
        Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2.ForeColor = System.Drawing.Color.Red
        Me.Lab2.Location = New System.Drawing.Point(484, 109)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(24, 26)
        Me.Lab2.TabIndex = 1178
        Me.Lab2.Text = "3"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.Yellow
        Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1.ForeColor = System.Drawing.Color.Red
        Me.Lab1.Location = New System.Drawing.Point(384, 109)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(24, 26)
        Me.Lab1.TabIndex = 1177
        Me.Lab1.Text = "1"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(568, 298)
        Me.TextBox48.Multiline = True
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(60, 16)
        Me.TextBox48.TabIndex = 1173
        Me.TextBox48.Tag = "%"
        Me.TextBox48.Text = "P48"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(466, 298)
        Me.TextBox47.Multiline = True
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(60, 16)
        Me.TextBox47.TabIndex = 1172
        Me.TextBox47.Tag = "%"
        Me.TextBox47.Text = "P47"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(568, 246)
        Me.TextBox43.Multiline = True
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(60, 16)
        Me.TextBox43.TabIndex = 1171
        Me.TextBox43.Tag = "%"
        Me.TextBox43.Text = "P43"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(367, 246)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(60, 16)
        Me.TextBox42.TabIndex = 1170
        Me.TextBox42.Tag = "%"
        Me.TextBox42.Text = "P42"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(466, 195)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(60, 16)
        Me.TextBox38.TabIndex = 1169
        Me.TextBox38.Tag = "%"
        Me.TextBox38.Text = "P38"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(367, 195)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(60, 16)
        Me.TextBox37.TabIndex = 1168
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
        Me.TextBox18.Location = New System.Drawing.Point(568, 278)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(60, 16)
        Me.TextBox18.TabIndex = 1167
        Me.TextBox18.Text = "V18"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox17.Location = New System.Drawing.Point(466, 278)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(60, 16)
        Me.TextBox17.TabIndex = 1166
        Me.TextBox17.Text = "V17"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox13.Location = New System.Drawing.Point(568, 227)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(60, 16)
        Me.TextBox13.TabIndex = 1165
        Me.TextBox13.Text = "V13"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox12.Location = New System.Drawing.Point(367, 227)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(60, 16)
        Me.TextBox12.TabIndex = 1164
        Me.TextBox12.Text = "V12"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox8.Location = New System.Drawing.Point(466, 175)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 16)
        Me.TextBox8.TabIndex = 1163
        Me.TextBox8.Text = "V8"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox7.Location = New System.Drawing.Point(367, 175)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(60, 16)
        Me.TextBox7.TabIndex = 1162
        Me.TextBox7.Text = "V7"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(52, 281)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(288, 32)
        Me.TextBox3.TabIndex = 1161
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(52, 229)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(288, 32)
        Me.TextBox2.TabIndex = 1160
        Me.TextBox2.Text = "TextBox2"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(556, 221)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 48)
        Me.Label42.TabIndex = 1159
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(556, 273)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 48)
        Me.Label37.TabIndex = 1158
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(456, 169)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 48)
        Me.Label36.TabIndex = 1157
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(456, 273)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 48)
        Me.Label26.TabIndex = 1156
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(356, 221)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 48)
        Me.Label25.TabIndex = 1155
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(356, 169)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 48)
        Me.Label32.TabIndex = 1154
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gray
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(556, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 60)
        Me.Label10.TabIndex = 1153
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gray
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(456, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 60)
        Me.Label9.TabIndex = 1152
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gray
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(356, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 60)
        Me.Label8.TabIndex = 1151
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gray
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(40, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(308, 60)
        Me.Label7.TabIndex = 1150
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(40, 273)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(308, 48)
        Me.Label3.TabIndex = 1149
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(40, 221)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(308, 48)
        Me.Label2.TabIndex = 1148
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(52, 177)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(288, 32)
        Me.TextBox1.TabIndex = 1147
        Me.TextBox1.Text = "TextBox1"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(40, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(308, 48)
        Me.Label1.TabIndex = 1146
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label99.Location = New System.Drawing.Point(16, 285)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(24, 25)
        Me.Label99.TabIndex = 1176
        Me.Label99.Text = "3"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label98.Location = New System.Drawing.Point(16, 233)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(24, 25)
        Me.Label98.TabIndex = 1175
        Me.Label98.Text = "2"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label97.Location = New System.Drawing.Point(16, 181)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(24, 25)
        Me.Label97.TabIndex = 1174
        Me.Label97.Text = "1"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabClasAide
        '
        Me.LabClasAide.BackColor = System.Drawing.Color.White
        Me.LabClasAide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabClasAide.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClasAide.ForeColor = System.Drawing.Color.Navy
        Me.LabClasAide.Location = New System.Drawing.Point(738, 140)
        Me.LabClasAide.Name = "LabClasAide"
        Me.LabClasAide.Size = New System.Drawing.Size(20, 16)
        Me.LabClasAide.TabIndex = 1222
        Me.LabClasAide.Text = "?"
        Me.LabClasAide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form3spécial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(792, 542)
        Me.Controls.Add(Me.LabClasAide)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.LabRGC)
        Me.Controls.Add(Me.LabCalc)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LabRepos2)
        Me.Controls.Add(Me.LabRepos1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.Labelc3g)
        Me.Controls.Add(Me.Labelc2)
        Me.Controls.Add(Me.Labelc1)
        Me.Controls.Add(Me.LabClassement)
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
        Me.Controls.Add(Me.LabNom)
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
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.KeyPreview = True
        Me.Name = "Form3spécial"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form3spécial"
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents LabRGC As System.Windows.Forms.Label
    Friend WithEvents LabCalc As System.Windows.Forms.Label
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabRepos2 As System.Windows.Forms.Label
    Friend WithEvents LabRepos1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents Labelc3g As System.Windows.Forms.Label
    Friend WithEvents Labelc2 As System.Windows.Forms.Label
    Friend WithEvents Labelc1 As System.Windows.Forms.Label
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents LabelNbVict As System.Windows.Forms.Label
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabNom As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents LabClasAide As System.Windows.Forms.Label
End Class
