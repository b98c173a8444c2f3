Option Strict Off
Option Explicit On
Partial Public Class FormTABINT16
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTABINT16))
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.Lab19 = New System.Windows.Forms.Label
        Me.Lab16 = New System.Windows.Forms.Label
        Me.Lab15 = New System.Windows.Forms.Label
        Me.Lab12 = New System.Windows.Forms.Label
        Me.Lab11 = New System.Windows.Forms.Label
        Me.Lab10 = New System.Windows.Forms.Label
        Me.Lab9 = New System.Windows.Forms.Label
        Me.Lab8 = New System.Windows.Forms.Label
        Me.Lab7 = New System.Windows.Forms.Label
        Me.Lab6 = New System.Windows.Forms.Label
        Me.Lab5 = New System.Windows.Forms.Label
        Me.Lab4 = New System.Windows.Forms.Label
        Me.Lab3 = New System.Windows.Forms.Label
        Me.Lab2 = New System.Windows.Forms.Label
        Me.Lab1 = New System.Windows.Forms.Label
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Lab18 = New System.Windows.Forms.Label
        Me.Lab17 = New System.Windows.Forms.Label
        Me.Lab14 = New System.Windows.Forms.Label
        Me.Lab13 = New System.Windows.Forms.Label
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.LabRGC = New System.Windows.Forms.Label
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(637, 43)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(147, 25)
        Me.TextBox95.TabIndex = 670
        Me.TextBox95.Text = "TEXT95"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(652, 71)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(132, 14)
        Me.TextBox96.TabIndex = 669
        Me.TextBox96.Text = "TextBox96"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(547, 25)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(237, 14)
        Me.TextBox94.TabIndex = 668
        Me.TextBox94.Text = "TextBox94"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(428, 4)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(356, 14)
        Me.TextBox93.TabIndex = 667
        Me.TextBox93.Text = "TextBox93"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lab19
        '
        Me.Lab19.BackColor = System.Drawing.Color.Yellow
        Me.Lab19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab19.Location = New System.Drawing.Point(470, 212)
        Me.Lab19.Name = "Lab19"
        Me.Lab19.Size = New System.Drawing.Size(28, 19)
        Me.Lab19.TabIndex = 665
        Me.Lab19.Text = "19"
        Me.Lab19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab16
        '
        Me.Lab16.BackColor = System.Drawing.Color.Yellow
        Me.Lab16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab16.Location = New System.Drawing.Point(546, 321)
        Me.Lab16.Name = "Lab16"
        Me.Lab16.Size = New System.Drawing.Size(28, 19)
        Me.Lab16.TabIndex = 664
        Me.Lab16.Text = "16"
        Me.Lab16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab15
        '
        Me.Lab15.BackColor = System.Drawing.Color.Yellow
        Me.Lab15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab15.Location = New System.Drawing.Point(546, 105)
        Me.Lab15.Name = "Lab15"
        Me.Lab15.Size = New System.Drawing.Size(28, 19)
        Me.Lab15.TabIndex = 663
        Me.Lab15.Text = "15"
        Me.Lab15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab12
        '
        Me.Lab12.BackColor = System.Drawing.Color.Yellow
        Me.Lab12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab12.Location = New System.Drawing.Point(400, 371)
        Me.Lab12.Name = "Lab12"
        Me.Lab12.Size = New System.Drawing.Size(28, 19)
        Me.Lab12.TabIndex = 662
        Me.Lab12.Text = "12"
        Me.Lab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab11
        '
        Me.Lab11.BackColor = System.Drawing.Color.Yellow
        Me.Lab11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab11.Location = New System.Drawing.Point(400, 263)
        Me.Lab11.Name = "Lab11"
        Me.Lab11.Size = New System.Drawing.Size(28, 19)
        Me.Lab11.TabIndex = 661
        Me.Lab11.Text = "11"
        Me.Lab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab10
        '
        Me.Lab10.BackColor = System.Drawing.Color.Yellow
        Me.Lab10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab10.Location = New System.Drawing.Point(400, 156)
        Me.Lab10.Name = "Lab10"
        Me.Lab10.Size = New System.Drawing.Size(28, 19)
        Me.Lab10.TabIndex = 660
        Me.Lab10.Text = "10"
        Me.Lab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab9
        '
        Me.Lab9.BackColor = System.Drawing.Color.Yellow
        Me.Lab9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab9.Location = New System.Drawing.Point(400, 48)
        Me.Lab9.Name = "Lab9"
        Me.Lab9.Size = New System.Drawing.Size(28, 19)
        Me.Lab9.TabIndex = 659
        Me.Lab9.Text = "9"
        Me.Lab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab8
        '
        Me.Lab8.BackColor = System.Drawing.Color.Yellow
        Me.Lab8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab8.Location = New System.Drawing.Point(218, 397)
        Me.Lab8.Name = "Lab8"
        Me.Lab8.Size = New System.Drawing.Size(28, 19)
        Me.Lab8.TabIndex = 657
        Me.Lab8.Text = "8"
        Me.Lab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab7
        '
        Me.Lab7.BackColor = System.Drawing.Color.Yellow
        Me.Lab7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab7.Location = New System.Drawing.Point(218, 343)
        Me.Lab7.Name = "Lab7"
        Me.Lab7.Size = New System.Drawing.Size(28, 19)
        Me.Lab7.TabIndex = 656
        Me.Lab7.Text = "7"
        Me.Lab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab6
        '
        Me.Lab6.BackColor = System.Drawing.Color.Yellow
        Me.Lab6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab6.Location = New System.Drawing.Point(218, 289)
        Me.Lab6.Name = "Lab6"
        Me.Lab6.Size = New System.Drawing.Size(28, 19)
        Me.Lab6.TabIndex = 655
        Me.Lab6.Text = "6"
        Me.Lab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab5
        '
        Me.Lab5.BackColor = System.Drawing.Color.Yellow
        Me.Lab5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab5.Location = New System.Drawing.Point(218, 235)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(28, 19)
        Me.Lab5.TabIndex = 654
        Me.Lab5.Text = "5"
        Me.Lab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab4
        '
        Me.Lab4.BackColor = System.Drawing.Color.Yellow
        Me.Lab4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab4.Location = New System.Drawing.Point(218, 181)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(28, 19)
        Me.Lab4.TabIndex = 653
        Me.Lab4.Text = "4"
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3
        '
        Me.Lab3.BackColor = System.Drawing.Color.Yellow
        Me.Lab3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3.Location = New System.Drawing.Point(218, 127)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(28, 19)
        Me.Lab3.TabIndex = 652
        Me.Lab3.Text = "3"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab2
        '
        Me.Lab2.BackColor = System.Drawing.Color.Yellow
        Me.Lab2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2.Location = New System.Drawing.Point(218, 73)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(28, 19)
        Me.Lab2.TabIndex = 651
        Me.Lab2.Text = "2"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.Yellow
        Me.Lab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1.Location = New System.Drawing.Point(218, 19)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(28, 19)
        Me.Lab1.TabIndex = 650
        Me.Lab1.Text = "1"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.White
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.ForeColor = System.Drawing.Color.Navy
        Me.TextBox88.Location = New System.Drawing.Point(500, 234)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(75, 9)
        Me.TextBox88.TabIndex = 649
        Me.TextBox88.Text = "88"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.ForeColor = System.Drawing.Color.Navy
        Me.TextBox87.Location = New System.Drawing.Point(702, 341)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(75, 9)
        Me.TextBox87.TabIndex = 648
        Me.TextBox87.Text = "87"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.White
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.ForeColor = System.Drawing.Color.Navy
        Me.TextBox86.Location = New System.Drawing.Point(702, 125)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(75, 9)
        Me.TextBox86.TabIndex = 647
        Me.TextBox86.Text = "86"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.White
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.ForeColor = System.Drawing.Color.Navy
        Me.TextBox85.Location = New System.Drawing.Point(556, 391)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(75, 9)
        Me.TextBox85.TabIndex = 646
        Me.TextBox85.Text = "85"
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.White
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.ForeColor = System.Drawing.Color.Navy
        Me.TextBox84.Location = New System.Drawing.Point(556, 283)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(75, 9)
        Me.TextBox84.TabIndex = 645
        Me.TextBox84.Text = "84"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.White
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.ForeColor = System.Drawing.Color.Navy
        Me.TextBox83.Location = New System.Drawing.Point(556, 177)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(75, 9)
        Me.TextBox83.TabIndex = 644
        Me.TextBox83.Text = "83"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.White
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.ForeColor = System.Drawing.Color.Navy
        Me.TextBox82.Location = New System.Drawing.Point(556, 69)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(75, 9)
        Me.TextBox82.TabIndex = 643
        Me.TextBox82.Text = "82"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.White
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.ForeColor = System.Drawing.Color.Navy
        Me.TextBox80.Location = New System.Drawing.Point(249, 364)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(75, 9)
        Me.TextBox80.TabIndex = 642
        Me.TextBox80.Text = "80"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.White
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.ForeColor = System.Drawing.Color.Navy
        Me.TextBox79.Location = New System.Drawing.Point(249, 310)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(75, 9)
        Me.TextBox79.TabIndex = 641
        Me.TextBox79.Text = "79"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.White
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.ForeColor = System.Drawing.Color.Navy
        Me.TextBox78.Location = New System.Drawing.Point(249, 256)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(75, 9)
        Me.TextBox78.TabIndex = 640
        Me.TextBox78.Text = "78"
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.White
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.ForeColor = System.Drawing.Color.Navy
        Me.TextBox77.Location = New System.Drawing.Point(249, 202)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(75, 9)
        Me.TextBox77.TabIndex = 639
        Me.TextBox77.Text = "77"
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.White
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.ForeColor = System.Drawing.Color.Navy
        Me.TextBox76.Location = New System.Drawing.Point(249, 148)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(75, 9)
        Me.TextBox76.TabIndex = 638
        Me.TextBox76.Text = "76"
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.ForeColor = System.Drawing.Color.Navy
        Me.TextBox75.Location = New System.Drawing.Point(249, 94)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(75, 9)
        Me.TextBox75.TabIndex = 637
        Me.TextBox75.Text = "75"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.White
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.ForeColor = System.Drawing.Color.Navy
        Me.TextBox74.Location = New System.Drawing.Point(251, 40)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(75, 9)
        Me.TextBox74.TabIndex = 635
        Me.TextBox74.Text = "74"
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(189, 382)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(28, 20)
        Me.TextBox64.TabIndex = 633
        Me.TextBox64.Text = "64"
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(189, 355)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(28, 20)
        Me.TextBox63.TabIndex = 632
        Me.TextBox63.Text = "63"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.White
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(190, 328)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(28, 20)
        Me.TextBox62.TabIndex = 631
        Me.TextBox62.Text = "62"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.White
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(190, 301)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(28, 20)
        Me.TextBox61.TabIndex = 630
        Me.TextBox61.Text = "61"
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(190, 274)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(28, 20)
        Me.TextBox60.TabIndex = 629
        Me.TextBox60.Text = "60"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(189, 247)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(28, 20)
        Me.TextBox59.TabIndex = 628
        Me.TextBox59.Text = "59"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.White
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(190, 220)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(28, 20)
        Me.TextBox58.TabIndex = 627
        Me.TextBox58.Text = "58"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.White
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(190, 193)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(28, 20)
        Me.TextBox57.TabIndex = 626
        Me.TextBox57.Text = "57"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(190, 166)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(28, 20)
        Me.TextBox56.TabIndex = 625
        Me.TextBox56.Text = "56"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(190, 139)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(28, 20)
        Me.TextBox55.TabIndex = 624
        Me.TextBox55.Text = "55"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.White
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(190, 112)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(28, 20)
        Me.TextBox54.TabIndex = 623
        Me.TextBox54.Text = "54"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.White
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(190, 85)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(28, 20)
        Me.TextBox53.TabIndex = 622
        Me.TextBox53.Text = "53"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(190, 58)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(28, 20)
        Me.TextBox52.TabIndex = 621
        Me.TextBox52.Text = "52"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(189, 31)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(28, 20)
        Me.TextBox51.TabIndex = 620
        Me.TextBox51.Text = "51"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.White
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(190, 409)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(28, 20)
        Me.TextBox65.TabIndex = 619
        Me.TextBox65.TabStop = False
        Me.TextBox65.Text = "65"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(189, 4)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(28, 20)
        Me.TextBox50.TabIndex = 618
        Me.TextBox50.Text = "50"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(497, 210)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(293, 23)
        Me.TextBox31.TabIndex = 616
        Me.TextBox31.Text = "TextBox31"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(573, 321)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(204, 20)
        Me.TextBox30.TabIndex = 615
        Me.TextBox30.Text = "TextBox30"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(573, 105)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(204, 20)
        Me.TextBox29.TabIndex = 614
        Me.TextBox29.Text = "TextBox29"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(427, 372)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(204, 20)
        Me.TextBox28.TabIndex = 613
        Me.TextBox28.Text = "TextBox28"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(427, 264)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(204, 20)
        Me.TextBox27.TabIndex = 612
        Me.TextBox27.Text = "TextBox27"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(427, 157)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(204, 20)
        Me.TextBox26.TabIndex = 611
        Me.TextBox26.Text = "TextBox26"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(427, PlusPourIDCol1)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(204, 20)
        Me.TextBox25.TabIndex = 610
        Me.TextBox25.Text = "TextBox25"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(246, 398)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(182, 20)
        Me.TextBox24.TabIndex = 609
        Me.TextBox24.Text = "TextBox24"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(246, 344)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(182, 20)
        Me.TextBox23.TabIndex = 608
        Me.TextBox23.Text = "TextBox23"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(246, 290)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(182, 20)
        Me.TextBox22.TabIndex = 607
        Me.TextBox22.Text = "TextBox22"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(246, 236)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(182, 20)
        Me.TextBox21.TabIndex = 606
        Me.TextBox21.Text = "TextBox21"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(246, 182)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(182, 20)
        Me.TextBox20.TabIndex = 605
        Me.TextBox20.Text = "TextBox20"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(246, 128)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(182, 20)
        Me.TextBox19.TabIndex = 604
        Me.TextBox19.Text = "TextBox19"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(246, 74)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(182, 20)
        Me.TextBox18.TabIndex = 603
        Me.TextBox18.Text = "TextBox18"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(246, 20)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(182, 20)
        Me.TextBox17.TabIndex = 601
        Me.TextBox17.Text = "TextBox17"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(3, 409)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(186, 20)
        Me.TextBox16.TabIndex = 599
        Me.TextBox16.Text = "TextBox16"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(3, 382)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(186, 20)
        Me.TextBox15.TabIndex = 598
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(3, 355)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(186, 20)
        Me.TextBox14.TabIndex = 597
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(3, 328)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(186, 20)
        Me.TextBox13.TabIndex = 596
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(3, 301)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(186, 20)
        Me.TextBox12.TabIndex = 595
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(3, 274)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(186, 20)
        Me.TextBox11.TabIndex = 594
        Me.TextBox11.Text = "TextBox11"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(3, 247)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(186, 20)
        Me.TextBox10.TabIndex = 593
        Me.TextBox10.Text = "TextBox10"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(3, 220)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(186, 20)
        Me.TextBox9.TabIndex = 592
        Me.TextBox9.Text = "TextBox9"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(3, 193)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(186, 20)
        Me.TextBox8.TabIndex = 591
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(3, 166)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(186, 20)
        Me.TextBox7.TabIndex = 590
        Me.TextBox7.Text = "TextBox7"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 139)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(186, 20)
        Me.TextBox6.TabIndex = 589
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(3, 112)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(186, 20)
        Me.TextBox5.TabIndex = 588
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(3, 85)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(186, 20)
        Me.TextBox4.TabIndex = 587
        Me.TextBox4.Text = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(3, 58)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(186, 20)
        Me.TextBox3.TabIndex = 586
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(3, 31)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(186, 20)
        Me.TextBox2.TabIndex = 585
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(186, 20)
        Me.TextBox1.TabIndex = 584
        Me.TextBox1.Text = "TextBox1"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.SandyBrown
        Me.Label129.Location = New System.Drawing.Point(400, 40)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(28, 37)
        Me.Label129.TabIndex = 671
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.SandyBrown
        Me.Label110.Location = New System.Drawing.Point(400, 364)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(28, 37)
        Me.Label110.TabIndex = 672
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.SandyBrown
        Me.Label111.Location = New System.Drawing.Point(400, 148)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(28, 37)
        Me.Label111.TabIndex = 673
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.SandyBrown
        Me.Label112.Location = New System.Drawing.Point(400, 257)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 37)
        Me.Label112.TabIndex = 674
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.SandyBrown
        Me.Label117.Location = New System.Drawing.Point(607, 68)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(24, 97)
        Me.Label117.TabIndex = 675
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.SandyBrown
        Me.Label118.Location = New System.Drawing.Point(752, 123)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(24, 221)
        Me.Label118.TabIndex = 676
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.SandyBrown
        Me.Label119.Location = New System.Drawing.Point(607, 283)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(24, 97)
        Me.Label119.TabIndex = 677
        '
        'Lab18
        '
        Me.Lab18.BackColor = System.Drawing.Color.Yellow
        Me.Lab18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab18.Location = New System.Drawing.Point(224, 567)
        Me.Lab18.Name = "Lab18"
        Me.Lab18.Size = New System.Drawing.Size(28, 19)
        Me.Lab18.TabIndex = 719
        Me.Lab18.Text = "18"
        Me.Lab18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab17
        '
        Me.Lab17.BackColor = System.Drawing.Color.Yellow
        Me.Lab17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab17.Location = New System.Drawing.Point(224, 482)
        Me.Lab17.Name = "Lab17"
        Me.Lab17.Size = New System.Drawing.Size(28, 19)
        Me.Lab17.TabIndex = 718
        Me.Lab17.Text = "17"
        Me.Lab17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab14
        '
        Me.Lab14.BackColor = System.Drawing.Color.Yellow
        Me.Lab14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab14.Location = New System.Drawing.Point(105, 544)
        Me.Lab14.Name = "Lab14"
        Me.Lab14.Size = New System.Drawing.Size(28, 19)
        Me.Lab14.TabIndex = 717
        Me.Lab14.Text = "14"
        Me.Lab14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab13
        '
        Me.Lab13.BackColor = System.Drawing.Color.Yellow
        Me.Lab13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab13.Location = New System.Drawing.Point(105, 461)
        Me.Lab13.Name = "Lab13"
        Me.Lab13.Size = New System.Drawing.Size(28, 19)
        Me.Lab13.TabIndex = 716
        Me.Lab13.Text = "13"
        Me.Lab13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox91
        '
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.ForeColor = System.Drawing.Color.Navy
        Me.TextBox91.Location = New System.Drawing.Point(362, 502)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(75, 9)
        Me.TextBox91.TabIndex = 714
        Me.TextBox91.Text = "91"
        '
        'TextBox90
        '
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.ForeColor = System.Drawing.Color.Navy
        Me.TextBox90.Location = New System.Drawing.Point(24, 549)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(75, 9)
        Me.TextBox90.TabIndex = 713
        Me.TextBox90.Text = "90"
        '
        'TextBox89
        '
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.ForeColor = System.Drawing.Color.Navy
        Me.TextBox89.Location = New System.Drawing.Point(24, 466)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(75, 9)
        Me.TextBox89.TabIndex = 712
        Me.TextBox89.Text = "89"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(251, 568)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(186, 20)
        Me.TextBox41.TabIndex = 711
        Me.TextBox41.Text = "TextBox41"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(251, 482)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(186, 20)
        Me.TextBox40.TabIndex = 710
        Me.TextBox40.Text = "TextBox40"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(132, 544)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(186, 20)
        Me.TextBox38.TabIndex = 708
        Me.TextBox38.Text = "TextBox38"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(132, 503)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(186, 20)
        Me.TextBox37.TabIndex = 706
        Me.TextBox37.Text = "TextBox37"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(132, 461)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(186, 20)
        Me.TextBox36.TabIndex = 707
        Me.TextBox36.Text = "TextBox36"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(3, 563)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(186, 20)
        Me.TextBox35.TabIndex = 705
        Me.TextBox35.Text = "TextBox35"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(3, 523)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(186, 20)
        Me.TextBox34.TabIndex = 704
        Me.TextBox34.Text = "TextBox34"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(3, 480)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(186, 20)
        Me.TextBox33.TabIndex = 703
        Me.TextBox33.Text = "TextBox33"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(3, 439)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(186, 20)
        Me.TextBox32.TabIndex = 702
        Me.TextBox32.Text = "TextBox32"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(132, 589)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(186, 20)
        Me.TextBox39.TabIndex = 709
        Me.TextBox39.Text = "TextBox39"
        '
        'TextBox92
        '
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.ForeColor = System.Drawing.Color.Navy
        Me.TextBox92.Location = New System.Drawing.Point(362, 588)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(75, 9)
        Me.TextBox92.TabIndex = 715
        Me.TextBox92.Text = "92"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(501, 578)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 699
        Me.Label8.Text = "7-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(501, 558)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 700
        Me.Label7.Text = "7-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(501, 538)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 701
        Me.Label6.Text = "5-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(501, 518)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 13)
        Me.Label5.TabIndex = 695
        Me.Label5.Text = "5-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(501, 498)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 694
        Me.Label4.Text = "3-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(501, 478)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 696
        Me.Label3.Text = "3-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(501, 458)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 698
        Me.Label2.Text = "2-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(501, 438)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 697
        Me.Label1.Text = "1-"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.White
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(761, 576)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(28, 20)
        Me.TextBox73.TabIndex = 693
        Me.TextBox73.Text = "73"
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.White
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(761, 556)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(28, 20)
        Me.TextBox72.TabIndex = 692
        Me.TextBox72.Text = "72"
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.White
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(761, 536)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(28, 20)
        Me.TextBox71.TabIndex = 691
        Me.TextBox71.Text = "71"
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.White
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(761, 516)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(28, 20)
        Me.TextBox70.TabIndex = 690
        Me.TextBox70.Text = "70"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.White
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(761, 496)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(28, 20)
        Me.TextBox69.TabIndex = 689
        Me.TextBox69.Text = "69"
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.White
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(761, 476)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(28, 20)
        Me.TextBox68.TabIndex = 688
        Me.TextBox68.Text = "68"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.White
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(761, 456)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(28, 20)
        Me.TextBox67.TabIndex = 687
        Me.TextBox67.Text = "67"
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.White
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(761, 436)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(28, 20)
        Me.TextBox66.TabIndex = 686
        Me.TextBox66.Text = "66"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.White
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(520, 576)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(241, 20)
        Me.TextBox49.TabIndex = 685
        Me.TextBox49.Text = "TextBox49"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(520, 556)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(241, 20)
        Me.TextBox48.TabIndex = 684
        Me.TextBox48.Text = "TextBox48"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(520, 536)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(241, 20)
        Me.TextBox47.TabIndex = 683
        Me.TextBox47.Text = "TextBox47"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(520, 516)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(241, 20)
        Me.TextBox46.TabIndex = 682
        Me.TextBox46.Text = "TextBox46"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(520, 496)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(241, 20)
        Me.TextBox45.TabIndex = 681
        Me.TextBox45.Text = "TextBox45"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(520, 476)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(241, 20)
        Me.TextBox44.TabIndex = 680
        Me.TextBox44.Text = "TextBox44"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(520, 456)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(241, 20)
        Me.TextBox43.TabIndex = 679
        Me.TextBox43.Text = "TextBox43"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(520, 436)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(241, 20)
        Me.TextBox42.TabIndex = 678
        Me.TextBox42.Text = "TextBox42"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.ForeColor = System.Drawing.Color.Navy
        Me.TextBox81.Location = New System.Drawing.Point(251, 418)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(75, 9)
        Me.TextBox81.TabIndex = 642
        Me.TextBox81.Text = "81"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.SandyBrown
        Me.Label113.Location = New System.Drawing.Point(4, 15)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(214, 23)
        Me.Label113.TabIndex = 720
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.SandyBrown
        Me.Label114.Location = New System.Drawing.Point(5, 71)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(214, 23)
        Me.Label114.TabIndex = 721
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.SandyBrown
        Me.Label115.Location = New System.Drawing.Point(5, 125)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(214, 23)
        Me.Label115.TabIndex = 722
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.SandyBrown
        Me.Label116.Location = New System.Drawing.Point(5, 179)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(214, 23)
        Me.Label116.TabIndex = 723
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.SandyBrown
        Me.Label201.Location = New System.Drawing.Point(5, 233)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(214, 23)
        Me.Label201.TabIndex = 724
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.SandyBrown
        Me.Label211.Location = New System.Drawing.Point(5, 287)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(214, 23)
        Me.Label211.TabIndex = 725
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.SandyBrown
        Me.Label212.Location = New System.Drawing.Point(5, 341)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(214, 23)
        Me.Label212.TabIndex = 726
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.SandyBrown
        Me.Label213.Location = New System.Drawing.Point(5, 395)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(214, 23)
        Me.Label213.TabIndex = 727
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(754, 406)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 729
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.Location = New System.Drawing.Point(750, 370)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintIcon.TabIndex = 728
        Me.PictPrintIcon.TabStop = False
        '
        'LabRGC
        '
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGC.ForeColor = System.Drawing.Color.Green
        Me.LabRGC.Location = New System.Drawing.Point(750, 353)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(34, 14)
        Me.LabRGC.TabIndex = 895
        Me.LabRGC.Text = "RGC"
        Me.LabRGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormTABINT16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Goldenrod
        Me.ClientSize = New System.Drawing.Size(792, 611)
        Me.Controls.Add(Me.LabRGC)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.Lab18)
        Me.Controls.Add(Me.Lab17)
        Me.Controls.Add(Me.Lab14)
        Me.Controls.Add(Me.Lab13)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Lab19)
        Me.Controls.Add(Me.Lab16)
        Me.Controls.Add(Me.Lab15)
        Me.Controls.Add(Me.Lab12)
        Me.Controls.Add(Me.Lab11)
        Me.Controls.Add(Me.Lab10)
        Me.Controls.Add(Me.Lab9)
        Me.Controls.Add(Me.Lab8)
        Me.Controls.Add(Me.Lab7)
        Me.Controls.Add(Me.Lab6)
        Me.Controls.Add(Me.Lab5)
        Me.Controls.Add(Me.Lab4)
        Me.Controls.Add(Me.Lab3)
        Me.Controls.Add(Me.Lab2)
        Me.Controls.Add(Me.Lab1)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.Label213)
        Me.KeyPreview = True
        Me.Name = "FormTABINT16"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormTABINT16"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Builds a fixed, maximized, goldenrod form of numbered yellow boxes, text fields and coloured
    ''' strips. InitializeComponent sets each control's position, size, font and colour, mostly as
    ''' literal pixel values, then adds everything to Controls between SuspendLayout and
    ''' ResumeLayout so layout runs once. KeyPreview lets the form see key presses before the
    ''' focused control does. The Friend WithEvents fields expose the controls so handlers elsewhere
    ''' in the class can bind to them with Handles clauses.
    ''' </summary>
    Friend WithEvents Lab19 As System.Windows.Forms.Label
    Friend WithEvents Lab16 As System.Windows.Forms.Label
    Friend WithEvents Lab15 As System.Windows.Forms.Label
    Friend WithEvents Lab12 As System.Windows.Forms.Label
    Friend WithEvents Lab11 As System.Windows.Forms.Label
    Friend WithEvents Lab10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Lab1–Lab8 sit at X=218 every 54 px (Y 19, 73, …, 397). Lab9–Lab12 sit at X=400 every 108 px
    ''' (48, 156, 263, 371). Lab15 and Lab16 sit at X=546, 216 px apart (105, 321), and Lab19 stands
    ''' alone at (470, 212). Each column therefore holds half the boxes of the previous one at twice
    ''' the spacing.
    ''' </summary>
    Friend WithEvents Lab9 As System.Windows.Forms.Label
    Friend WithEvents Lab8 As System.Windows.Forms.Label
    Friend WithEvents Lab7 As System.Windows.Forms.Label
    Friend WithEvents Lab6 As System.Windows.Forms.Label
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox74–TextBox80 are borderless 5.5-point navy captions, each about 21 px under the Lab
    ''' box of its row (Lab1 at Y 19, TextBox74 at Y 40). TextBox82–TextBox88 follow the same rule
    ''' under the later columns.
    ''' </summary>
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox50–TextBox65 are 28-px boxes at X≈190 beside TextBox1–TextBox16, both on 27-px rows
    ''' from Y 4 to 409. Two rows make one 54-px step, so rows 4 and 31 flank Lab1 at Y 19. Back
    ''' colours alternate in pairs of white and LemonChiffon.
    ''' </summary>
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox17–TextBox24 are SandyBrown 182-px fields at X=246, one per box from Lab1 to Lab8 and
    ''' one pixel lower (Y 20 against 19). Moving a Lab box means moving its field as well.
    ''' </summary>
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label110–Label119 and Label129 have no text, only a SandyBrown fill, sized as blocks or
    ''' vertical strips around the number boxes (Label129 covers Lab9). They are added to Controls
    ''' after the boxes, and earlier-added controls draw on top, so that order keeps them behind.
    ''' </summary>
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    ''' <summary>
    ''' Lab13, Lab14, Lab17 and Lab18 form a second group below Y 460, beside the PeachPuff fields
    ''' TextBox32–TextBox41 and the captions TextBox89–TextBox92.
    ''' </summary>
    Friend WithEvents Lab18 As System.Windows.Forms.Label
    Friend WithEvents Lab17 As System.Windows.Forms.Label
    Friend WithEvents Lab14 As System.Windows.Forms.Label
    Friend WithEvents Lab13 As System.Windows.Forms.Label
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label1–Label8 are auto-sized row tags at X=501, one every 20 px from Y 438. Each shares its
    ''' row with one wide field (TextBox42–TextBox49) and one narrow field (TextBox66–TextBox73).
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
