' Plain layout of Form6spécial: the boxes and labels that its code uses.
Partial Class Form6spécial
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Lab6 As System.Windows.Forms.Label
    Friend WithEvents Lab7 As System.Windows.Forms.Label
    Friend WithEvents Lab8 As System.Windows.Forms.Label
    Friend WithEvents Lab9 As System.Windows.Forms.Label
    Friend WithEvents Lab10 As System.Windows.Forms.Label
    Friend WithEvents Lab11 As System.Windows.Forms.Label
    Friend WithEvents Lab12 As System.Windows.Forms.Label
    Friend WithEvents Lab13 As System.Windows.Forms.Label
    Friend WithEvents Lab14 As System.Windows.Forms.Label
    Friend WithEvents Lab15 As System.Windows.Forms.Label
    Friend WithEvents LabNom As System.Windows.Forms.Label
    Friend WithEvents LabCalc As System.Windows.Forms.Label
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents LabClasAide As System.Windows.Forms.Label
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents ButRéseau As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6spécial))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.Lab1 = New System.Windows.Forms.Label
        Me.Lab2 = New System.Windows.Forms.Label
        Me.Lab3 = New System.Windows.Forms.Label
        Me.Lab4 = New System.Windows.Forms.Label
        Me.Lab5 = New System.Windows.Forms.Label
        Me.Lab6 = New System.Windows.Forms.Label
        Me.Lab7 = New System.Windows.Forms.Label
        Me.Lab8 = New System.Windows.Forms.Label
        Me.Lab9 = New System.Windows.Forms.Label
        Me.Lab10 = New System.Windows.Forms.Label
        Me.Lab11 = New System.Windows.Forms.Label
        Me.Lab12 = New System.Windows.Forms.Label
        Me.Lab13 = New System.Windows.Forms.Label
        Me.Lab14 = New System.Windows.Forms.Label
        Me.Lab15 = New System.Windows.Forms.Label
        Me.LabNom = New System.Windows.Forms.Label
        Me.LabCalc = New System.Windows.Forms.Label
        Me.LabClassement = New System.Windows.Forms.Label
        Me.LabClasAide = New System.Windows.Forms.Label
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.TextBox1.Location = New System.Drawing.Point(10, 60)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 16)
        Me.TextBox1.TabIndex = 0
        Me.Controls.Add(Me.TextBox1)
        Me.TextBox7.Location = New System.Drawing.Point(170, 60)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(30, 16)
        Me.TextBox7.TabIndex = 1
        Me.Controls.Add(Me.TextBox7)
        Me.TextBox8.Location = New System.Drawing.Point(204, 60)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(30, 16)
        Me.TextBox8.TabIndex = 2
        Me.Controls.Add(Me.TextBox8)
        Me.TextBox9.Location = New System.Drawing.Point(238, 60)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(30, 16)
        Me.TextBox9.TabIndex = 3
        Me.Controls.Add(Me.TextBox9)
        Me.TextBox10.Location = New System.Drawing.Point(272, 60)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(30, 16)
        Me.TextBox10.TabIndex = 4
        Me.Controls.Add(Me.TextBox10)
        Me.TextBox11.Location = New System.Drawing.Point(306, 60)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(30, 16)
        Me.TextBox11.TabIndex = 5
        Me.Controls.Add(Me.TextBox11)
        Me.TextBox67.Location = New System.Drawing.Point(345, 60)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(30, 16)
        Me.TextBox67.TabIndex = 6
        Me.Controls.Add(Me.TextBox67)
        Me.TextBox37.Location = New System.Drawing.Point(385, 60)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(40, 16)
        Me.TextBox37.TabIndex = 7
        Me.Controls.Add(Me.TextBox37)
        Me.TextBox38.Location = New System.Drawing.Point(429, 60)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(40, 16)
        Me.TextBox38.TabIndex = 8
        Me.Controls.Add(Me.TextBox38)
        Me.TextBox39.Location = New System.Drawing.Point(473, 60)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(40, 16)
        Me.TextBox39.TabIndex = 9
        Me.Controls.Add(Me.TextBox39)
        Me.TextBox40.Location = New System.Drawing.Point(517, 60)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(40, 16)
        Me.TextBox40.TabIndex = 10
        Me.Controls.Add(Me.TextBox40)
        Me.TextBox41.Location = New System.Drawing.Point(561, 60)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(40, 16)
        Me.TextBox41.TabIndex = 11
        Me.Controls.Add(Me.TextBox41)
        Me.TextBox73.Location = New System.Drawing.Point(610, 60)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(44, 16)
        Me.TextBox73.TabIndex = 12
        Me.Controls.Add(Me.TextBox73)
        Me.TextBox79.Location = New System.Drawing.Point(664, 60)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(24, 16)
        Me.TextBox79.TabIndex = 13
        Me.Controls.Add(Me.TextBox79)
        Me.TextBox85.Location = New System.Drawing.Point(120, 246)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(200, 16)
        Me.TextBox85.TabIndex = 14
        Me.Controls.Add(Me.TextBox85)
        Me.TextBox2.Location = New System.Drawing.Point(10, 86)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 16)
        Me.TextBox2.TabIndex = 15
        Me.Controls.Add(Me.TextBox2)
        Me.TextBox12.Location = New System.Drawing.Point(170, 86)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(30, 16)
        Me.TextBox12.TabIndex = 16
        Me.Controls.Add(Me.TextBox12)
        Me.TextBox13.Location = New System.Drawing.Point(204, 86)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(30, 16)
        Me.TextBox13.TabIndex = 17
        Me.Controls.Add(Me.TextBox13)
        Me.TextBox14.Location = New System.Drawing.Point(238, 86)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(30, 16)
        Me.TextBox14.TabIndex = 18
        Me.Controls.Add(Me.TextBox14)
        Me.TextBox15.Location = New System.Drawing.Point(272, 86)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(30, 16)
        Me.TextBox15.TabIndex = 19
        Me.Controls.Add(Me.TextBox15)
        Me.TextBox16.Location = New System.Drawing.Point(306, 86)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(30, 16)
        Me.TextBox16.TabIndex = 20
        Me.Controls.Add(Me.TextBox16)
        Me.TextBox68.Location = New System.Drawing.Point(345, 86)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(30, 16)
        Me.TextBox68.TabIndex = 21
        Me.Controls.Add(Me.TextBox68)
        Me.TextBox42.Location = New System.Drawing.Point(385, 86)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(40, 16)
        Me.TextBox42.TabIndex = 22
        Me.Controls.Add(Me.TextBox42)
        Me.TextBox43.Location = New System.Drawing.Point(429, 86)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(40, 16)
        Me.TextBox43.TabIndex = 23
        Me.Controls.Add(Me.TextBox43)
        Me.TextBox44.Location = New System.Drawing.Point(473, 86)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(40, 16)
        Me.TextBox44.TabIndex = 24
        Me.Controls.Add(Me.TextBox44)
        Me.TextBox45.Location = New System.Drawing.Point(517, 86)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(40, 16)
        Me.TextBox45.TabIndex = 25
        Me.Controls.Add(Me.TextBox45)
        Me.TextBox46.Location = New System.Drawing.Point(561, 86)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(40, 16)
        Me.TextBox46.TabIndex = 26
        Me.Controls.Add(Me.TextBox46)
        Me.TextBox74.Location = New System.Drawing.Point(610, 86)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(44, 16)
        Me.TextBox74.TabIndex = 27
        Me.Controls.Add(Me.TextBox74)
        Me.TextBox80.Location = New System.Drawing.Point(664, 86)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(24, 16)
        Me.TextBox80.TabIndex = 28
        Me.Controls.Add(Me.TextBox80)
        Me.TextBox86.Location = New System.Drawing.Point(120, 266)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(200, 16)
        Me.TextBox86.TabIndex = 29
        Me.Controls.Add(Me.TextBox86)
        Me.TextBox3.Location = New System.Drawing.Point(10, 112)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 16)
        Me.TextBox3.TabIndex = 30
        Me.Controls.Add(Me.TextBox3)
        Me.TextBox17.Location = New System.Drawing.Point(170, 112)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(30, 16)
        Me.TextBox17.TabIndex = 31
        Me.Controls.Add(Me.TextBox17)
        Me.TextBox18.Location = New System.Drawing.Point(204, 112)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(30, 16)
        Me.TextBox18.TabIndex = 32
        Me.Controls.Add(Me.TextBox18)
        Me.TextBox19.Location = New System.Drawing.Point(238, 112)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(30, 16)
        Me.TextBox19.TabIndex = 33
        Me.Controls.Add(Me.TextBox19)
        Me.TextBox20.Location = New System.Drawing.Point(272, 112)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(30, 16)
        Me.TextBox20.TabIndex = 34
        Me.Controls.Add(Me.TextBox20)
        Me.TextBox21.Location = New System.Drawing.Point(306, 112)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(30, 16)
        Me.TextBox21.TabIndex = 35
        Me.Controls.Add(Me.TextBox21)
        Me.TextBox69.Location = New System.Drawing.Point(345, 112)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(30, 16)
        Me.TextBox69.TabIndex = 36
        Me.Controls.Add(Me.TextBox69)
        Me.TextBox47.Location = New System.Drawing.Point(385, 112)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(40, 16)
        Me.TextBox47.TabIndex = 37
        Me.Controls.Add(Me.TextBox47)
        Me.TextBox48.Location = New System.Drawing.Point(429, 112)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(40, 16)
        Me.TextBox48.TabIndex = 38
        Me.Controls.Add(Me.TextBox48)
        Me.TextBox49.Location = New System.Drawing.Point(473, 112)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(40, 16)
        Me.TextBox49.TabIndex = 39
        Me.Controls.Add(Me.TextBox49)
        Me.TextBox50.Location = New System.Drawing.Point(517, 112)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(40, 16)
        Me.TextBox50.TabIndex = 40
        Me.Controls.Add(Me.TextBox50)
        Me.TextBox51.Location = New System.Drawing.Point(561, 112)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(40, 16)
        Me.TextBox51.TabIndex = 41
        Me.Controls.Add(Me.TextBox51)
        Me.TextBox75.Location = New System.Drawing.Point(610, 112)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(44, 16)
        Me.TextBox75.TabIndex = 42
        Me.Controls.Add(Me.TextBox75)
        Me.TextBox81.Location = New System.Drawing.Point(664, 112)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(24, 16)
        Me.TextBox81.TabIndex = 43
        Me.Controls.Add(Me.TextBox81)
        Me.TextBox87.Location = New System.Drawing.Point(120, 286)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(200, 16)
        Me.TextBox87.TabIndex = 44
        Me.Controls.Add(Me.TextBox87)
        Me.TextBox4.Location = New System.Drawing.Point(10, 138)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 16)
        Me.TextBox4.TabIndex = 45
        Me.Controls.Add(Me.TextBox4)
        Me.TextBox22.Location = New System.Drawing.Point(170, 138)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(30, 16)
        Me.TextBox22.TabIndex = 46
        Me.Controls.Add(Me.TextBox22)
        Me.TextBox23.Location = New System.Drawing.Point(204, 138)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(30, 16)
        Me.TextBox23.TabIndex = 47
        Me.Controls.Add(Me.TextBox23)
        Me.TextBox24.Location = New System.Drawing.Point(238, 138)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(30, 16)
        Me.TextBox24.TabIndex = 48
        Me.Controls.Add(Me.TextBox24)
        Me.TextBox25.Location = New System.Drawing.Point(272, 138)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(30, 16)
        Me.TextBox25.TabIndex = 49
        Me.Controls.Add(Me.TextBox25)
        Me.TextBox26.Location = New System.Drawing.Point(306, 138)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(30, 16)
        Me.TextBox26.TabIndex = 50
        Me.Controls.Add(Me.TextBox26)
        Me.TextBox70.Location = New System.Drawing.Point(345, 138)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(30, 16)
        Me.TextBox70.TabIndex = 51
        Me.Controls.Add(Me.TextBox70)
        Me.TextBox52.Location = New System.Drawing.Point(385, 138)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(40, 16)
        Me.TextBox52.TabIndex = 52
        Me.Controls.Add(Me.TextBox52)
        Me.TextBox53.Location = New System.Drawing.Point(429, 138)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(40, 16)
        Me.TextBox53.TabIndex = 53
        Me.Controls.Add(Me.TextBox53)
        Me.TextBox54.Location = New System.Drawing.Point(473, 138)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(40, 16)
        Me.TextBox54.TabIndex = 54
        Me.Controls.Add(Me.TextBox54)
        Me.TextBox55.Location = New System.Drawing.Point(517, 138)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(40, 16)
        Me.TextBox55.TabIndex = 55
        Me.Controls.Add(Me.TextBox55)
        Me.TextBox56.Location = New System.Drawing.Point(561, 138)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(40, 16)
        Me.TextBox56.TabIndex = 56
        Me.Controls.Add(Me.TextBox56)
        Me.TextBox76.Location = New System.Drawing.Point(610, 138)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(44, 16)
        Me.TextBox76.TabIndex = 57
        Me.Controls.Add(Me.TextBox76)
        Me.TextBox82.Location = New System.Drawing.Point(664, 138)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(24, 16)
        Me.TextBox82.TabIndex = 58
        Me.Controls.Add(Me.TextBox82)
        Me.TextBox88.Location = New System.Drawing.Point(120, 306)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(200, 16)
        Me.TextBox88.TabIndex = 59
        Me.Controls.Add(Me.TextBox88)
        Me.TextBox5.Location = New System.Drawing.Point(10, 164)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 16)
        Me.TextBox5.TabIndex = 60
        Me.Controls.Add(Me.TextBox5)
        Me.TextBox27.Location = New System.Drawing.Point(170, 164)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(30, 16)
        Me.TextBox27.TabIndex = 61
        Me.Controls.Add(Me.TextBox27)
        Me.TextBox28.Location = New System.Drawing.Point(204, 164)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(30, 16)
        Me.TextBox28.TabIndex = 62
        Me.Controls.Add(Me.TextBox28)
        Me.TextBox29.Location = New System.Drawing.Point(238, 164)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(30, 16)
        Me.TextBox29.TabIndex = 63
        Me.Controls.Add(Me.TextBox29)
        Me.TextBox30.Location = New System.Drawing.Point(272, 164)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(30, 16)
        Me.TextBox30.TabIndex = 64
        Me.Controls.Add(Me.TextBox30)
        Me.TextBox31.Location = New System.Drawing.Point(306, 164)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(30, 16)
        Me.TextBox31.TabIndex = 65
        Me.Controls.Add(Me.TextBox31)
        Me.TextBox71.Location = New System.Drawing.Point(345, 164)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(30, 16)
        Me.TextBox71.TabIndex = 66
        Me.Controls.Add(Me.TextBox71)
        Me.TextBox57.Location = New System.Drawing.Point(385, 164)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(40, 16)
        Me.TextBox57.TabIndex = 67
        Me.Controls.Add(Me.TextBox57)
        Me.TextBox58.Location = New System.Drawing.Point(429, 164)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(40, 16)
        Me.TextBox58.TabIndex = 68
        Me.Controls.Add(Me.TextBox58)
        Me.TextBox59.Location = New System.Drawing.Point(473, 164)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(40, 16)
        Me.TextBox59.TabIndex = 69
        Me.Controls.Add(Me.TextBox59)
        Me.TextBox60.Location = New System.Drawing.Point(517, 164)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(40, 16)
        Me.TextBox60.TabIndex = 70
        Me.Controls.Add(Me.TextBox60)
        Me.TextBox61.Location = New System.Drawing.Point(561, 164)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(40, 16)
        Me.TextBox61.TabIndex = 71
        Me.Controls.Add(Me.TextBox61)
        Me.TextBox77.Location = New System.Drawing.Point(610, 164)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(44, 16)
        Me.TextBox77.TabIndex = 72
        Me.Controls.Add(Me.TextBox77)
        Me.TextBox83.Location = New System.Drawing.Point(664, 164)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(24, 16)
        Me.TextBox83.TabIndex = 73
        Me.Controls.Add(Me.TextBox83)
        Me.TextBox89.Location = New System.Drawing.Point(120, 326)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(200, 16)
        Me.TextBox89.TabIndex = 74
        Me.Controls.Add(Me.TextBox89)
        Me.TextBox6.Location = New System.Drawing.Point(10, 190)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 16)
        Me.TextBox6.TabIndex = 75
        Me.Controls.Add(Me.TextBox6)
        Me.TextBox32.Location = New System.Drawing.Point(170, 190)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(30, 16)
        Me.TextBox32.TabIndex = 76
        Me.Controls.Add(Me.TextBox32)
        Me.TextBox33.Location = New System.Drawing.Point(204, 190)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(30, 16)
        Me.TextBox33.TabIndex = 77
        Me.Controls.Add(Me.TextBox33)
        Me.TextBox34.Location = New System.Drawing.Point(238, 190)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(30, 16)
        Me.TextBox34.TabIndex = 78
        Me.Controls.Add(Me.TextBox34)
        Me.TextBox35.Location = New System.Drawing.Point(272, 190)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(30, 16)
        Me.TextBox35.TabIndex = 79
        Me.Controls.Add(Me.TextBox35)
        Me.TextBox36.Location = New System.Drawing.Point(306, 190)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(30, 16)
        Me.TextBox36.TabIndex = 80
        Me.Controls.Add(Me.TextBox36)
        Me.TextBox72.Location = New System.Drawing.Point(345, 190)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(30, 16)
        Me.TextBox72.TabIndex = 81
        Me.Controls.Add(Me.TextBox72)
        Me.TextBox62.Location = New System.Drawing.Point(385, 190)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(40, 16)
        Me.TextBox62.TabIndex = 82
        Me.Controls.Add(Me.TextBox62)
        Me.TextBox63.Location = New System.Drawing.Point(429, 190)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(40, 16)
        Me.TextBox63.TabIndex = 83
        Me.Controls.Add(Me.TextBox63)
        Me.TextBox64.Location = New System.Drawing.Point(473, 190)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(40, 16)
        Me.TextBox64.TabIndex = 84
        Me.Controls.Add(Me.TextBox64)
        Me.TextBox65.Location = New System.Drawing.Point(517, 190)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(40, 16)
        Me.TextBox65.TabIndex = 85
        Me.Controls.Add(Me.TextBox65)
        Me.TextBox66.Location = New System.Drawing.Point(561, 190)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(40, 16)
        Me.TextBox66.TabIndex = 86
        Me.Controls.Add(Me.TextBox66)
        Me.TextBox78.Location = New System.Drawing.Point(610, 190)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(44, 16)
        Me.TextBox78.TabIndex = 87
        Me.Controls.Add(Me.TextBox78)
        Me.TextBox84.Location = New System.Drawing.Point(664, 190)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(24, 16)
        Me.TextBox84.TabIndex = 88
        Me.Controls.Add(Me.TextBox84)
        Me.TextBox90.Location = New System.Drawing.Point(120, 346)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(200, 16)
        Me.TextBox90.TabIndex = 89
        Me.Controls.Add(Me.TextBox90)
        Me.Lab1.Location = New System.Drawing.Point(10, 30)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(30, 18)
        Me.Lab1.TabIndex = 90
        Me.Lab1.Text = "1"
        Me.Lab1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab1)
        Me.Lab2.Location = New System.Drawing.Point(44, 30)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(30, 18)
        Me.Lab2.TabIndex = 91
        Me.Lab2.Text = "2"
        Me.Lab2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab2)
        Me.Lab3.Location = New System.Drawing.Point(78, 30)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(30, 18)
        Me.Lab3.TabIndex = 92
        Me.Lab3.Text = "3"
        Me.Lab3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab3)
        Me.Lab4.Location = New System.Drawing.Point(112, 30)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(30, 18)
        Me.Lab4.TabIndex = 93
        Me.Lab4.Text = "4"
        Me.Lab4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab4)
        Me.Lab5.Location = New System.Drawing.Point(146, 30)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(30, 18)
        Me.Lab5.TabIndex = 94
        Me.Lab5.Text = "5"
        Me.Lab5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab5)
        Me.Lab6.Location = New System.Drawing.Point(180, 30)
        Me.Lab6.Name = "Lab6"
        Me.Lab6.Size = New System.Drawing.Size(30, 18)
        Me.Lab6.TabIndex = 95
        Me.Lab6.Text = "6"
        Me.Lab6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab6)
        Me.Lab7.Location = New System.Drawing.Point(214, 30)
        Me.Lab7.Name = "Lab7"
        Me.Lab7.Size = New System.Drawing.Size(30, 18)
        Me.Lab7.TabIndex = 96
        Me.Lab7.Text = "7"
        Me.Lab7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab7)
        Me.Lab8.Location = New System.Drawing.Point(248, 30)
        Me.Lab8.Name = "Lab8"
        Me.Lab8.Size = New System.Drawing.Size(30, 18)
        Me.Lab8.TabIndex = 97
        Me.Lab8.Text = "8"
        Me.Lab8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab8)
        Me.Lab9.Location = New System.Drawing.Point(282, 30)
        Me.Lab9.Name = "Lab9"
        Me.Lab9.Size = New System.Drawing.Size(30, 18)
        Me.Lab9.TabIndex = 98
        Me.Lab9.Text = "9"
        Me.Lab9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab9)
        Me.Lab10.Location = New System.Drawing.Point(316, 30)
        Me.Lab10.Name = "Lab10"
        Me.Lab10.Size = New System.Drawing.Size(30, 18)
        Me.Lab10.TabIndex = 99
        Me.Lab10.Text = "10"
        Me.Lab10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab10)
        Me.Lab11.Location = New System.Drawing.Point(350, 30)
        Me.Lab11.Name = "Lab11"
        Me.Lab11.Size = New System.Drawing.Size(30, 18)
        Me.Lab11.TabIndex = 100
        Me.Lab11.Text = "11"
        Me.Lab11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab11)
        Me.Lab12.Location = New System.Drawing.Point(384, 30)
        Me.Lab12.Name = "Lab12"
        Me.Lab12.Size = New System.Drawing.Size(30, 18)
        Me.Lab12.TabIndex = 101
        Me.Lab12.Text = "12"
        Me.Lab12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab12)
        Me.Lab13.Location = New System.Drawing.Point(418, 30)
        Me.Lab13.Name = "Lab13"
        Me.Lab13.Size = New System.Drawing.Size(30, 18)
        Me.Lab13.TabIndex = 102
        Me.Lab13.Text = "13"
        Me.Lab13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab13)
        Me.Lab14.Location = New System.Drawing.Point(452, 30)
        Me.Lab14.Name = "Lab14"
        Me.Lab14.Size = New System.Drawing.Size(30, 18)
        Me.Lab14.TabIndex = 103
        Me.Lab14.Text = "14"
        Me.Lab14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab14)
        Me.Lab15.Location = New System.Drawing.Point(486, 30)
        Me.Lab15.Name = "Lab15"
        Me.Lab15.Size = New System.Drawing.Size(30, 18)
        Me.Lab15.TabIndex = 104
        Me.Lab15.Text = "15"
        Me.Lab15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab15)
        Me.LabNom.Location = New System.Drawing.Point(10, 8)
        Me.LabNom.Name = "LabNom"
        Me.LabNom.Size = New System.Drawing.Size(150, 18)
        Me.LabNom.TabIndex = 105
        Me.Controls.Add(Me.LabNom)
        Me.LabCalc.Location = New System.Drawing.Point(610, 30)
        Me.LabCalc.Name = "LabCalc"
        Me.LabCalc.Size = New System.Drawing.Size(78, 18)
        Me.LabCalc.TabIndex = 106
        Me.Controls.Add(Me.LabCalc)
        Me.LabClassement.Location = New System.Drawing.Point(10, 224)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(200, 18)
        Me.LabClassement.TabIndex = 107
        Me.Controls.Add(Me.LabClassement)
        Me.LabClasAide.Location = New System.Drawing.Point(700, 30)
        Me.LabClasAide.Name = "LabClasAide"
        Me.LabClasAide.Size = New System.Drawing.Size(20, 18)
        Me.LabClasAide.TabIndex = 108
        Me.LabClasAide.Text = "?"
        Me.Controls.Add(Me.LabClasAide)
        Me.PictPrintIcon.Location = New System.Drawing.Point(730, 8)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(40, 40)
        Me.PictPrintIcon.TabIndex = 109
        Me.PictPrintIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictPrintIcon)
        Me.ButRéseau.Location = New System.Drawing.Point(700, 60)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(80, 24)
        Me.ButRéseau.TabIndex = 110
        Me.ButRéseau.Visible = False
        Me.Controls.Add(Me.ButRéseau)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.KeyPreview = True
        Me.Name = "Form6spécial"
        Me.Text = "Form6spécial"
        Me.ResumeLayout(False)
    End Sub
End Class
