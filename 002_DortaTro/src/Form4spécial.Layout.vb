' Plain layout written for the build: the controls that this form's code and callers use, as the
' grid of a pool (names, victory and points boxes, totals, places, ranking).
Partial Class Form4spécial
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Lab6 As System.Windows.Forms.Label
    Friend WithEvents LabCalc As System.Windows.Forms.Label
    Friend WithEvents LabClasAide As System.Windows.Forms.Label
    Friend WithEvents LabClass1 As System.Windows.Forms.Label
    Friend WithEvents LabClass2 As System.Windows.Forms.Label
    Friend WithEvents LabClass3 As System.Windows.Forms.Label
    Friend WithEvents LabClass4 As System.Windows.Forms.Label
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents LabNom As System.Windows.Forms.Label
    Friend WithEvents LabRGC As System.Windows.Forms.Label
    Friend WithEvents LabRepos1 As System.Windows.Forms.Label
    Friend WithEvents LabRepos2 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Private components As System.ComponentModel.IContainer
    Friend MestoolTip As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4spécial))
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.Lab1 = New System.Windows.Forms.Label
        Me.Lab2 = New System.Windows.Forms.Label
        Me.Lab3 = New System.Windows.Forms.Label
        Me.Lab4 = New System.Windows.Forms.Label
        Me.Lab5 = New System.Windows.Forms.Label
        Me.Lab6 = New System.Windows.Forms.Label
        Me.LabCalc = New System.Windows.Forms.Label
        Me.LabClasAide = New System.Windows.Forms.Label
        Me.LabClass1 = New System.Windows.Forms.Label
        Me.LabClass2 = New System.Windows.Forms.Label
        Me.LabClass3 = New System.Windows.Forms.Label
        Me.LabClass4 = New System.Windows.Forms.Label
        Me.LabClassement = New System.Windows.Forms.Label
        Me.LabNom = New System.Windows.Forms.Label
        Me.LabRGC = New System.Windows.Forms.Label
        Me.LabRepos1 = New System.Windows.Forms.Label
        Me.LabRepos2 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.components = New System.ComponentModel.Container
        Me.MestoolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(700, 100)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(80, 24)
        Me.ButRéseau.Text = "Réseau"
        Me.ButRéseau.Visible = False
        Me.ButRéseau.TabIndex = 0
        '
        'Lab1
        '
        Me.Lab1.Location = New System.Drawing.Point(10, 8)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(30, 18)
        Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Lab1.Text = "1"
        Me.Lab1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab1.TabIndex = 1
        '
        'Lab2
        '
        Me.Lab2.Location = New System.Drawing.Point(44, 8)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(30, 18)
        Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Lab2.Text = "3"
        Me.Lab2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab2.TabIndex = 2
        '
        'Lab3
        '
        Me.Lab3.Location = New System.Drawing.Point(78, 8)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(30, 18)
        Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Lab3.Text = "1"
        Me.Lab3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab3.TabIndex = 3
        '
        'Lab4
        '
        Me.Lab4.Location = New System.Drawing.Point(112, 8)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(30, 18)
        Me.Lab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Lab4.Text = "2"
        Me.Lab4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab4.TabIndex = 4
        '
        'Lab5
        '
        Me.Lab5.Location = New System.Drawing.Point(146, 8)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(30, 18)
        Me.Lab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Lab5.Text = "4"
        Me.Lab5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab5.TabIndex = 5
        '
        'Lab6
        '
        Me.Lab6.Location = New System.Drawing.Point(180, 8)
        Me.Lab6.Name = "Lab6"
        Me.Lab6.Size = New System.Drawing.Size(30, 18)
        Me.Lab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Lab6.Text = "2"
        Me.Lab6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab6.TabIndex = 6
        '
        'LabCalc
        '
        Me.LabCalc.Location = New System.Drawing.Point(560, 30)
        Me.LabCalc.Name = "LabCalc"
        Me.LabCalc.Size = New System.Drawing.Size(78, 18)
        Me.LabCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabCalc.TabIndex = 7
        '
        'LabClasAide
        '
        Me.LabClasAide.Location = New System.Drawing.Point(644, 30)
        Me.LabClasAide.Name = "LabClasAide"
        Me.LabClasAide.Size = New System.Drawing.Size(20, 18)
        Me.LabClasAide.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabClasAide.TabIndex = 8
        '
        'LabClass1
        '
        Me.LabClass1.Location = New System.Drawing.Point(40, 200)
        Me.LabClass1.Name = "LabClass1"
        Me.LabClass1.Size = New System.Drawing.Size(70, 16)
        Me.LabClass1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabClass1.TabIndex = 9
        '
        'LabClass2
        '
        Me.LabClass2.Location = New System.Drawing.Point(40, 220)
        Me.LabClass2.Name = "LabClass2"
        Me.LabClass2.Size = New System.Drawing.Size(70, 16)
        Me.LabClass2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabClass2.TabIndex = 10
        '
        'LabClass3
        '
        Me.LabClass3.Location = New System.Drawing.Point(40, 240)
        Me.LabClass3.Name = "LabClass3"
        Me.LabClass3.Size = New System.Drawing.Size(70, 16)
        Me.LabClass3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabClass3.TabIndex = 11
        '
        'LabClass4
        '
        Me.LabClass4.Location = New System.Drawing.Point(40, 260)
        Me.LabClass4.Name = "LabClass4"
        Me.LabClass4.Size = New System.Drawing.Size(70, 16)
        Me.LabClass4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabClass4.TabIndex = 12
        '
        'LabClassement
        '
        Me.LabClassement.Location = New System.Drawing.Point(10, 176)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(200, 18)
        Me.LabClassement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabClassement.TabIndex = 13
        '
        'LabNom
        '
        Me.LabNom.Location = New System.Drawing.Point(10, 42)
        Me.LabNom.Name = "LabNom"
        Me.LabNom.Size = New System.Drawing.Size(150, 16)
        Me.LabNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabNom.TabIndex = 14
        '
        'LabRGC
        '
        Me.LabRGC.Location = New System.Drawing.Point(680, 60)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(60, 18)
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabRGC.TabIndex = 15
        '
        'LabRepos1
        '
        Me.LabRepos1.Location = New System.Drawing.Point(250, 10)
        Me.LabRepos1.Name = "LabRepos1"
        Me.LabRepos1.Size = New System.Drawing.Size(80, 16)
        Me.LabRepos1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabRepos1.TabIndex = 16
        '
        'LabRepos2
        '
        Me.LabRepos2.Location = New System.Drawing.Point(340, 10)
        Me.LabRepos2.Name = "LabRepos2"
        Me.LabRepos2.Size = New System.Drawing.Size(80, 16)
        Me.LabRepos2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabRepos2.TabIndex = 17
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(10, 26)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(30, 16)
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label118.Text = "2"
        Me.Label118.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label118.TabIndex = 18
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(44, 26)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(30, 16)
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label119.Text = "4"
        Me.Label119.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label119.TabIndex = 19
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(78, 26)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(30, 16)
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label120.Text = "3"
        Me.Label120.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label120.TabIndex = 20
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(112, 26)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(30, 16)
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label121.Text = "4"
        Me.Label121.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label121.TabIndex = 21
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(146, 26)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(30, 16)
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label122.Text = "1"
        Me.Label122.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label122.TabIndex = 22
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(180, 26)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(30, 16)
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label123.Text = "3"
        Me.Label123.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label123.TabIndex = 23
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(650, 8)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(40, 18)
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label134.Text = "CLASS."
        Me.Label134.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label134.TabIndex = 24
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.Location = New System.Drawing.Point(740, 8)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(40, 40)
        Me.PictPrintIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictPrintIcon.TabIndex = 25
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 60)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 16)
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.TabIndex = 26
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 86)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 16)
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.TabIndex = 27
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(10, 112)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 16)
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.TabIndex = 28
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(10, 138)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 16)
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.TabIndex = 29
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(170, 60)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(30, 16)
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.TabIndex = 30
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(204, 60)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(30, 16)
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.TabIndex = 31
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(238, 60)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(30, 16)
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.TabIndex = 32
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(170, 86)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(30, 16)
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.TabIndex = 33
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(204, 86)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(30, 16)
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.TabIndex = 34
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(238, 86)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(30, 16)
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.TabIndex = 35
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(170, 112)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(30, 16)
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.TabIndex = 36
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(204, 112)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(30, 16)
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.TabIndex = 37
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(238, 112)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(30, 16)
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.TabIndex = 38
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(170, 138)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(30, 16)
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.TabIndex = 39
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(204, 138)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(30, 16)
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.TabIndex = 40
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(238, 138)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(30, 16)
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.TabIndex = 41
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(385, 60)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(40, 16)
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.TabIndex = 42
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(429, 60)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(40, 16)
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.TabIndex = 43
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(473, 60)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(40, 16)
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.TabIndex = 44
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(385, 86)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(40, 16)
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.TabIndex = 45
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(429, 86)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(40, 16)
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.TabIndex = 46
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(473, 86)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(40, 16)
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.TabIndex = 47
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(385, 112)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(40, 16)
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.TabIndex = 48
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(429, 112)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(40, 16)
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.TabIndex = 49
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(473, 112)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(40, 16)
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.TabIndex = 50
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(385, 138)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(40, 16)
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.TabIndex = 51
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(429, 138)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(40, 16)
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.TabIndex = 52
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(473, 138)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(40, 16)
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox54.TabIndex = 53
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(345, 60)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(30, 16)
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.TabIndex = 54
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(345, 86)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(30, 16)
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.TabIndex = 55
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(345, 112)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(30, 16)
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.TabIndex = 56
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(345, 138)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(30, 16)
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.TabIndex = 57
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(560, 60)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(44, 16)
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.TabIndex = 58
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(560, 86)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(44, 16)
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.TabIndex = 59
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(560, 112)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(44, 16)
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.TabIndex = 60
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(560, 138)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(44, 16)
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.TabIndex = 61
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(614, 60)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(24, 16)
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.TabIndex = 62
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(614, 86)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(24, 16)
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.TabIndex = 63
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(614, 112)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(24, 16)
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.TabIndex = 64
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(614, 138)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(24, 16)
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.TabIndex = 65
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(120, 200)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(200, 16)
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.TabIndex = 66
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(120, 220)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(200, 16)
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.TabIndex = 67
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(120, 240)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(200, 16)
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.TabIndex = 68
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(120, 260)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(200, 16)
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.TabIndex = 69
        '
        'Form4spécial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.KeyPreview = True
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.LabRepos2)
        Me.Controls.Add(Me.LabRepos1)
        Me.Controls.Add(Me.LabRGC)
        Me.Controls.Add(Me.LabNom)
        Me.Controls.Add(Me.LabClassement)
        Me.Controls.Add(Me.LabClass4)
        Me.Controls.Add(Me.LabClass3)
        Me.Controls.Add(Me.LabClass2)
        Me.Controls.Add(Me.LabClass1)
        Me.Controls.Add(Me.LabClasAide)
        Me.Controls.Add(Me.LabCalc)
        Me.Controls.Add(Me.Lab6)
        Me.Controls.Add(Me.Lab5)
        Me.Controls.Add(Me.Lab4)
        Me.Controls.Add(Me.Lab3)
        Me.Controls.Add(Me.Lab2)
        Me.Controls.Add(Me.Lab1)
        Me.Controls.Add(Me.ButRéseau)
        Me.Name = "Form4spécial"
        Me.Text = "Form4spécial"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
