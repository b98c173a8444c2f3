Partial Class FormTABINT32
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTABINT32))
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.Lab35 = New System.Windows.Forms.Label()
        Me.Lab32 = New System.Windows.Forms.Label()
        Me.Lab31 = New System.Windows.Forms.Label()
        Me.Lab28 = New System.Windows.Forms.Label()
        Me.Lab27 = New System.Windows.Forms.Label()
        Me.Lab26 = New System.Windows.Forms.Label()
        Me.Lab25 = New System.Windows.Forms.Label()
        Me.Lab24 = New System.Windows.Forms.Label()
        Me.Lab23 = New System.Windows.Forms.Label()
        Me.Lab22 = New System.Windows.Forms.Label()
        Me.Lab21 = New System.Windows.Forms.Label()
        Me.Lab20 = New System.Windows.Forms.Label()
        Me.Lab19 = New System.Windows.Forms.Label()
        Me.Lab18 = New System.Windows.Forms.Label()
        Me.Lab17 = New System.Windows.Forms.Label()
        Me.Lab16 = New System.Windows.Forms.Label()
        Me.Lab15 = New System.Windows.Forms.Label()
        Me.Lab14 = New System.Windows.Forms.Label()
        Me.Lab13 = New System.Windows.Forms.Label()
        Me.Lab12 = New System.Windows.Forms.Label()
        Me.Lab11 = New System.Windows.Forms.Label()
        Me.Lab10 = New System.Windows.Forms.Label()
        Me.Lab9 = New System.Windows.Forms.Label()
        Me.Lab8 = New System.Windows.Forms.Label()
        Me.Lab7 = New System.Windows.Forms.Label()
        Me.Lab6 = New System.Windows.Forms.Label()
        Me.Lab5 = New System.Windows.Forms.Label()
        Me.Lab4 = New System.Windows.Forms.Label()
        Me.Lab3 = New System.Windows.Forms.Label()
        Me.Lab2 = New System.Windows.Forms.Label()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Lab34 = New System.Windows.Forms.Label()
        Me.Lab33 = New System.Windows.Forms.Label()
        Me.Lab30 = New System.Windows.Forms.Label()
        Me.Lab29 = New System.Windows.Forms.Label()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ButRéseau = New System.Windows.Forms.Button()
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox()
        Me.LabRGC = New System.Windows.Forms.Label()
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(553, 43)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(237, 25)
        Me.TextBox159.TabIndex = 529
        Me.TextBox159.Text = "TEXT159"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(553, 25)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(237, 14)
        Me.TextBox158.TabIndex = 528
        Me.TextBox158.Text = "TextBox158"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(434, 3)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(356, 14)
        Me.TextBox157.TabIndex = 527
        Me.TextBox157.Text = "TextBox157"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lab35
        '
        Me.Lab35.BackColor = System.Drawing.Color.Yellow
        Me.Lab35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab35.Location = New System.Drawing.Point(487, 302)
        Me.Lab35.Name = "Lab35"
        Me.Lab35.Size = New System.Drawing.Size(28, 19)
        Me.Lab35.TabIndex = 525
        Me.Lab35.Text = "35"
        Me.Lab35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab32
        '
        Me.Lab32.BackColor = System.Drawing.Color.Yellow
        Me.Lab32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab32.Location = New System.Drawing.Point(515, 457)
        Me.Lab32.Name = "Lab32"
        Me.Lab32.Size = New System.Drawing.Size(28, 19)
        Me.Lab32.TabIndex = 524
        Me.Lab32.Text = "32"
        Me.Lab32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab31
        '
        Me.Lab31.BackColor = System.Drawing.Color.Yellow
        Me.Lab31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab31.Location = New System.Drawing.Point(515, 149)
        Me.Lab31.Name = "Lab31"
        Me.Lab31.Size = New System.Drawing.Size(28, 19)
        Me.Lab31.TabIndex = 523
        Me.Lab31.Text = "31"
        Me.Lab31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab28
        '
        Me.Lab28.BackColor = System.Drawing.Color.Yellow
        Me.Lab28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab28.Location = New System.Drawing.Point(443, 529)
        Me.Lab28.Name = "Lab28"
        Me.Lab28.Size = New System.Drawing.Size(28, 19)
        Me.Lab28.TabIndex = 522
        Me.Lab28.Text = "28"
        Me.Lab28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab27
        '
        Me.Lab27.BackColor = System.Drawing.Color.Yellow
        Me.Lab27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab27.Location = New System.Drawing.Point(443, 374)
        Me.Lab27.Name = "Lab27"
        Me.Lab27.Size = New System.Drawing.Size(28, 19)
        Me.Lab27.TabIndex = 521
        Me.Lab27.Text = "27"
        Me.Lab27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab26
        '
        Me.Lab26.BackColor = System.Drawing.Color.Yellow
        Me.Lab26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab26.Location = New System.Drawing.Point(443, 221)
        Me.Lab26.Name = "Lab26"
        Me.Lab26.Size = New System.Drawing.Size(28, 19)
        Me.Lab26.TabIndex = 520
        Me.Lab26.Text = "26"
        Me.Lab26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab25
        '
        Me.Lab25.BackColor = System.Drawing.Color.Yellow
        Me.Lab25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab25.Location = New System.Drawing.Point(443, 70)
        Me.Lab25.Name = "Lab25"
        Me.Lab25.Size = New System.Drawing.Size(28, 19)
        Me.Lab25.TabIndex = 519
        Me.Lab25.Text = "25"
        Me.Lab25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab24
        '
        Me.Lab24.BackColor = System.Drawing.Color.Yellow
        Me.Lab24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab24.Location = New System.Drawing.Point(338, 564)
        Me.Lab24.Name = "Lab24"
        Me.Lab24.Size = New System.Drawing.Size(28, 19)
        Me.Lab24.TabIndex = 518
        Me.Lab24.Text = "24"
        Me.Lab24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab23
        '
        Me.Lab23.BackColor = System.Drawing.Color.Yellow
        Me.Lab23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab23.Location = New System.Drawing.Point(338, 487)
        Me.Lab23.Name = "Lab23"
        Me.Lab23.Size = New System.Drawing.Size(28, 19)
        Me.Lab23.TabIndex = 517
        Me.Lab23.Text = "23"
        Me.Lab23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab22
        '
        Me.Lab22.BackColor = System.Drawing.Color.Yellow
        Me.Lab22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab22.Location = New System.Drawing.Point(338, 411)
        Me.Lab22.Name = "Lab22"
        Me.Lab22.Size = New System.Drawing.Size(28, 19)
        Me.Lab22.TabIndex = 516
        Me.Lab22.Text = "22"
        Me.Lab22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab21
        '
        Me.Lab21.BackColor = System.Drawing.Color.Yellow
        Me.Lab21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab21.Location = New System.Drawing.Point(338, 335)
        Me.Lab21.Name = "Lab21"
        Me.Lab21.Size = New System.Drawing.Size(28, 19)
        Me.Lab21.TabIndex = 515
        Me.Lab21.Text = "21"
        Me.Lab21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab20
        '
        Me.Lab20.BackColor = System.Drawing.Color.Yellow
        Me.Lab20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab20.Location = New System.Drawing.Point(338, 259)
        Me.Lab20.Name = "Lab20"
        Me.Lab20.Size = New System.Drawing.Size(28, 19)
        Me.Lab20.TabIndex = 514
        Me.Lab20.Text = "20"
        Me.Lab20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab19
        '
        Me.Lab19.BackColor = System.Drawing.Color.Yellow
        Me.Lab19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab19.Location = New System.Drawing.Point(338, 183)
        Me.Lab19.Name = "Lab19"
        Me.Lab19.Size = New System.Drawing.Size(28, 19)
        Me.Lab19.TabIndex = 513
        Me.Lab19.Text = "19"
        Me.Lab19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab18
        '
        Me.Lab18.BackColor = System.Drawing.Color.Yellow
        Me.Lab18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab18.Location = New System.Drawing.Point(338, 108)
        Me.Lab18.Name = "Lab18"
        Me.Lab18.Size = New System.Drawing.Size(28, 19)
        Me.Lab18.TabIndex = 512
        Me.Lab18.Text = "18"
        Me.Lab18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab17
        '
        Me.Lab17.BackColor = System.Drawing.Color.Yellow
        Me.Lab17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab17.Location = New System.Drawing.Point(338, 32)
        Me.Lab17.Name = "Lab17"
        Me.Lab17.Size = New System.Drawing.Size(28, 19)
        Me.Lab17.TabIndex = 511
        Me.Lab17.Text = "17"
        Me.Lab17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab16
        '
        Me.Lab16.BackColor = System.Drawing.Color.Yellow
        Me.Lab16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab16.Location = New System.Drawing.Point(218, 583)
        Me.Lab16.Name = "Lab16"
        Me.Lab16.Size = New System.Drawing.Size(28, 19)
        Me.Lab16.TabIndex = 510
        Me.Lab16.Text = "16"
        Me.Lab16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab15
        '
        Me.Lab15.BackColor = System.Drawing.Color.Yellow
        Me.Lab15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab15.Location = New System.Drawing.Point(218, 545)
        Me.Lab15.Name = "Lab15"
        Me.Lab15.Size = New System.Drawing.Size(28, 19)
        Me.Lab15.TabIndex = 509
        Me.Lab15.Text = "15"
        Me.Lab15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab14
        '
        Me.Lab14.BackColor = System.Drawing.Color.Yellow
        Me.Lab14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab14.Location = New System.Drawing.Point(218, 507)
        Me.Lab14.Name = "Lab14"
        Me.Lab14.Size = New System.Drawing.Size(28, 19)
        Me.Lab14.TabIndex = 508
        Me.Lab14.Text = "14"
        Me.Lab14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab13
        '
        Me.Lab13.BackColor = System.Drawing.Color.Yellow
        Me.Lab13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab13.Location = New System.Drawing.Point(218, 469)
        Me.Lab13.Name = "Lab13"
        Me.Lab13.Size = New System.Drawing.Size(28, 19)
        Me.Lab13.TabIndex = 507
        Me.Lab13.Text = "13"
        Me.Lab13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab12
        '
        Me.Lab12.BackColor = System.Drawing.Color.Yellow
        Me.Lab12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab12.Location = New System.Drawing.Point(218, 431)
        Me.Lab12.Name = "Lab12"
        Me.Lab12.Size = New System.Drawing.Size(28, 19)
        Me.Lab12.TabIndex = 506
        Me.Lab12.Text = "12"
        Me.Lab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab11
        '
        Me.Lab11.BackColor = System.Drawing.Color.Yellow
        Me.Lab11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab11.Location = New System.Drawing.Point(218, 393)
        Me.Lab11.Name = "Lab11"
        Me.Lab11.Size = New System.Drawing.Size(28, 19)
        Me.Lab11.TabIndex = 505
        Me.Lab11.Text = "11"
        Me.Lab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab10
        '
        Me.Lab10.BackColor = System.Drawing.Color.Yellow
        Me.Lab10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab10.Location = New System.Drawing.Point(218, 355)
        Me.Lab10.Name = "Lab10"
        Me.Lab10.Size = New System.Drawing.Size(28, 19)
        Me.Lab10.TabIndex = 504
        Me.Lab10.Text = "10"
        Me.Lab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab9
        '
        Me.Lab9.BackColor = System.Drawing.Color.Yellow
        Me.Lab9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab9.Location = New System.Drawing.Point(218, 317)
        Me.Lab9.Name = "Lab9"
        Me.Lab9.Size = New System.Drawing.Size(28, 19)
        Me.Lab9.TabIndex = 503
        Me.Lab9.Text = "9"
        Me.Lab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab8
        '
        Me.Lab8.BackColor = System.Drawing.Color.Yellow
        Me.Lab8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab8.Location = New System.Drawing.Point(218, 279)
        Me.Lab8.Name = "Lab8"
        Me.Lab8.Size = New System.Drawing.Size(28, 19)
        Me.Lab8.TabIndex = 502
        Me.Lab8.Text = "8"
        Me.Lab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab7
        '
        Me.Lab7.BackColor = System.Drawing.Color.Yellow
        Me.Lab7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab7.Location = New System.Drawing.Point(218, 241)
        Me.Lab7.Name = "Lab7"
        Me.Lab7.Size = New System.Drawing.Size(28, 19)
        Me.Lab7.TabIndex = 501
        Me.Lab7.Text = "7"
        Me.Lab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab6
        '
        Me.Lab6.BackColor = System.Drawing.Color.Yellow
        Me.Lab6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab6.Location = New System.Drawing.Point(218, 203)
        Me.Lab6.Name = "Lab6"
        Me.Lab6.Size = New System.Drawing.Size(28, 19)
        Me.Lab6.TabIndex = 500
        Me.Lab6.Text = "6"
        Me.Lab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab5
        '
        Me.Lab5.BackColor = System.Drawing.Color.Yellow
        Me.Lab5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab5.Location = New System.Drawing.Point(218, 165)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(28, 19)
        Me.Lab5.TabIndex = 499
        Me.Lab5.Text = "5"
        Me.Lab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab4
        '
        Me.Lab4.BackColor = System.Drawing.Color.Yellow
        Me.Lab4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab4.Location = New System.Drawing.Point(218, 127)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(28, 19)
        Me.Lab4.TabIndex = 498
        Me.Lab4.Text = "4"
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3
        '
        Me.Lab3.BackColor = System.Drawing.Color.Yellow
        Me.Lab3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3.Location = New System.Drawing.Point(218, 89)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(28, 19)
        Me.Lab3.TabIndex = 497
        Me.Lab3.Text = "3"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab2
        '
        Me.Lab2.BackColor = System.Drawing.Color.Yellow
        Me.Lab2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2.Location = New System.Drawing.Point(218, 51)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(28, 19)
        Me.Lab2.TabIndex = 496
        Me.Lab2.Text = "2"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.Yellow
        Me.Lab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1.Location = New System.Drawing.Point(218, 13)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(28, 19)
        Me.Lab1.TabIndex = 495
        Me.Lab1.Text = "1"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.White
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.ForeColor = System.Drawing.Color.Navy
        Me.TextBox152.Location = New System.Drawing.Point(705, 323)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(75, 9)
        Me.TextBox152.TabIndex = 494
        Me.TextBox152.Text = "152"
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.White
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.ForeColor = System.Drawing.Color.Navy
        Me.TextBox151.Location = New System.Drawing.Point(649, 477)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(75, 9)
        Me.TextBox151.TabIndex = 493
        Me.TextBox151.Text = "151"
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.White
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.ForeColor = System.Drawing.Color.Navy
        Me.TextBox150.Location = New System.Drawing.Point(649, 169)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(75, 9)
        Me.TextBox150.TabIndex = 492
        Me.TextBox150.Text = "150"
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.White
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.ForeColor = System.Drawing.Color.Navy
        Me.TextBox149.Location = New System.Drawing.Point(577, 546)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(75, 9)
        Me.TextBox149.TabIndex = 491
        Me.TextBox149.Text = "149"
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.White
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.ForeColor = System.Drawing.Color.Navy
        Me.TextBox148.Location = New System.Drawing.Point(577, 394)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(75, 9)
        Me.TextBox148.TabIndex = 490
        Me.TextBox148.Text = "148"
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.White
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.ForeColor = System.Drawing.Color.Navy
        Me.TextBox147.Location = New System.Drawing.Point(577, 241)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(75, 9)
        Me.TextBox147.TabIndex = 489
        Me.TextBox147.Text = "147"
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.White
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.ForeColor = System.Drawing.Color.Navy
        Me.TextBox146.Location = New System.Drawing.Point(577, 89)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(75, 9)
        Me.TextBox146.TabIndex = 488
        Me.TextBox146.Text = "146"
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.White
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.ForeColor = System.Drawing.Color.Navy
        Me.TextBox145.Location = New System.Drawing.Point(472, 584)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(75, 9)
        Me.TextBox145.TabIndex = 487
        Me.TextBox145.Text = "145"
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.White
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.ForeColor = System.Drawing.Color.Navy
        Me.TextBox144.Location = New System.Drawing.Point(471, 507)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(75, 9)
        Me.TextBox144.TabIndex = 486
        Me.TextBox144.Text = "144"
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.White
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.ForeColor = System.Drawing.Color.Navy
        Me.TextBox143.Location = New System.Drawing.Point(472, 431)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(75, 9)
        Me.TextBox143.TabIndex = 485
        Me.TextBox143.Text = "143"
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.White
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.ForeColor = System.Drawing.Color.Navy
        Me.TextBox142.Location = New System.Drawing.Point(471, 355)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(75, 9)
        Me.TextBox142.TabIndex = 484
        Me.TextBox142.Text = "142"
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.White
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.ForeColor = System.Drawing.Color.Navy
        Me.TextBox141.Location = New System.Drawing.Point(472, 279)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(75, 9)
        Me.TextBox141.TabIndex = 483
        Me.TextBox141.Text = "141"
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.White
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.ForeColor = System.Drawing.Color.Navy
        Me.TextBox140.Location = New System.Drawing.Point(472, 203)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(75, 9)
        Me.TextBox140.TabIndex = 482
        Me.TextBox140.Text = "140"
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.White
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.ForeColor = System.Drawing.Color.Navy
        Me.TextBox139.Location = New System.Drawing.Point(472, 127)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(75, 9)
        Me.TextBox139.TabIndex = 481
        Me.TextBox139.Text = "139"
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.White
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.ForeColor = System.Drawing.Color.Navy
        Me.TextBox138.Location = New System.Drawing.Point(472, 52)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(75, 9)
        Me.TextBox138.TabIndex = 480
        Me.TextBox138.Text = "138"
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.White
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.ForeColor = System.Drawing.Color.Navy
        Me.TextBox137.Location = New System.Drawing.Point(248, 603)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(75, 9)
        Me.TextBox137.TabIndex = 479
        Me.TextBox137.Text = "137"
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.White
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.ForeColor = System.Drawing.Color.Navy
        Me.TextBox136.Location = New System.Drawing.Point(248, 565)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(75, 9)
        Me.TextBox136.TabIndex = 478
        Me.TextBox136.Text = "136"
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.White
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.ForeColor = System.Drawing.Color.Navy
        Me.TextBox135.Location = New System.Drawing.Point(246, 527)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(75, 9)
        Me.TextBox135.TabIndex = 477
        Me.TextBox135.Text = "135"
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.White
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.ForeColor = System.Drawing.Color.Navy
        Me.TextBox134.Location = New System.Drawing.Point(248, 489)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(75, 9)
        Me.TextBox134.TabIndex = 476
        Me.TextBox134.Text = "134"
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.White
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.ForeColor = System.Drawing.Color.Navy
        Me.TextBox133.Location = New System.Drawing.Point(246, 451)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(75, 9)
        Me.TextBox133.TabIndex = 475
        Me.TextBox133.Text = "133"
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.White
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.ForeColor = System.Drawing.Color.Navy
        Me.TextBox132.Location = New System.Drawing.Point(246, 413)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(75, 9)
        Me.TextBox132.TabIndex = 474
        Me.TextBox132.Text = "132"
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.White
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.ForeColor = System.Drawing.Color.Navy
        Me.TextBox131.Location = New System.Drawing.Point(246, 375)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(75, 9)
        Me.TextBox131.TabIndex = 473
        Me.TextBox131.Text = "131"
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.White
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.ForeColor = System.Drawing.Color.Navy
        Me.TextBox130.Location = New System.Drawing.Point(246, 337)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(75, 9)
        Me.TextBox130.TabIndex = 472
        Me.TextBox130.Text = "130"
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.White
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.ForeColor = System.Drawing.Color.Navy
        Me.TextBox129.Location = New System.Drawing.Point(246, 299)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(75, 9)
        Me.TextBox129.TabIndex = 471
        Me.TextBox129.Text = "129"
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.White
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.ForeColor = System.Drawing.Color.Navy
        Me.TextBox128.Location = New System.Drawing.Point(246, 261)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(75, 9)
        Me.TextBox128.TabIndex = 470
        Me.TextBox128.Text = "128"
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.White
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.ForeColor = System.Drawing.Color.Navy
        Me.TextBox127.Location = New System.Drawing.Point(246, 223)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(75, 9)
        Me.TextBox127.TabIndex = 469
        Me.TextBox127.Text = "127"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.White
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.ForeColor = System.Drawing.Color.Navy
        Me.TextBox126.Location = New System.Drawing.Point(246, 185)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(75, 9)
        Me.TextBox126.TabIndex = 468
        Me.TextBox126.Text = "126"
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.White
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.ForeColor = System.Drawing.Color.Navy
        Me.TextBox125.Location = New System.Drawing.Point(246, 147)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(75, 9)
        Me.TextBox125.TabIndex = 467
        Me.TextBox125.Text = "125"
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.White
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.ForeColor = System.Drawing.Color.Navy
        Me.TextBox124.Location = New System.Drawing.Point(246, 109)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(75, 9)
        Me.TextBox124.TabIndex = 466
        Me.TextBox124.Text = "124"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.White
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.ForeColor = System.Drawing.Color.Navy
        Me.TextBox123.Location = New System.Drawing.Point(248, 71)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(75, 9)
        Me.TextBox123.TabIndex = 465
        Me.TextBox123.Text = "123"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.White
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.ForeColor = System.Drawing.Color.Navy
        Me.TextBox122.Location = New System.Drawing.Point(248, 33)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(75, 9)
        Me.TextBox122.TabIndex = 464
        Me.TextBox122.Text = "122"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(189, 592)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(28, 17)
        Me.TextBox113.TabIndex = 463
        Me.TextBox113.Text = "113"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(189, 573)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(28, 17)
        Me.TextBox112.TabIndex = 462
        Me.TextBox112.Text = "112"
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.White
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(189, 554)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(28, 17)
        Me.TextBox111.TabIndex = 461
        Me.TextBox111.Text = "111"
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.White
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(189, 535)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(28, 17)
        Me.TextBox110.TabIndex = 460
        Me.TextBox110.Text = "110"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(189, 516)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(28, 17)
        Me.TextBox109.TabIndex = 459
        Me.TextBox109.Text = "109"
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(189, 497)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(28, 17)
        Me.TextBox108.TabIndex = 458
        Me.TextBox108.Text = "108"
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.White
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(189, 478)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(28, 17)
        Me.TextBox107.TabIndex = 457
        Me.TextBox107.Text = "107"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.White
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(189, 459)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(28, 17)
        Me.TextBox106.TabIndex = 456
        Me.TextBox106.Text = "106"
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(189, 440)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(28, 17)
        Me.TextBox105.TabIndex = 455
        Me.TextBox105.Text = "105"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(189, 421)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(28, 17)
        Me.TextBox104.TabIndex = 454
        Me.TextBox104.Text = "104"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.White
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(189, 402)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(28, 17)
        Me.TextBox103.TabIndex = 453
        Me.TextBox103.Text = "103"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.White
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(189, 383)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(28, 17)
        Me.TextBox102.TabIndex = 452
        Me.TextBox102.Text = "102"
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(189, 364)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(28, 17)
        Me.TextBox101.TabIndex = 451
        Me.TextBox101.Text = "101"
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(189, 345)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(28, 17)
        Me.TextBox100.TabIndex = 450
        Me.TextBox100.Text = "100"
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.White
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(189, 326)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(28, 17)
        Me.TextBox99.TabIndex = 449
        Me.TextBox99.Text = "99"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.White
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(189, 307)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(28, 17)
        Me.TextBox98.TabIndex = 448
        Me.TextBox98.Text = "98"
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(189, 288)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(28, 17)
        Me.TextBox97.TabIndex = 447
        Me.TextBox97.Text = "97"
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(189, 269)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(28, 17)
        Me.TextBox96.TabIndex = 446
        Me.TextBox96.Text = "96"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.White
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(189, 250)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(28, 17)
        Me.TextBox95.TabIndex = 445
        Me.TextBox95.Text = "95"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.White
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(189, 231)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(28, 17)
        Me.TextBox94.TabIndex = 444
        Me.TextBox94.Text = "94"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(189, 212)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(28, 17)
        Me.TextBox93.TabIndex = 443
        Me.TextBox93.Text = "93"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(189, 193)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(28, 17)
        Me.TextBox92.TabIndex = 442
        Me.TextBox92.Text = "92"
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.White
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(189, 174)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(28, 17)
        Me.TextBox91.TabIndex = 441
        Me.TextBox91.Text = "91"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.White
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(189, 155)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(28, 17)
        Me.TextBox90.TabIndex = 440
        Me.TextBox90.Text = "90"
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(189, 136)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(28, 17)
        Me.TextBox89.TabIndex = 439
        Me.TextBox89.Text = "89"
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(189, 117)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(28, 17)
        Me.TextBox88.TabIndex = 438
        Me.TextBox88.Text = "88"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(189, 98)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(28, 17)
        Me.TextBox87.TabIndex = 437
        Me.TextBox87.Text = "87"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.White
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(189, 79)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(28, 17)
        Me.TextBox86.TabIndex = 436
        Me.TextBox86.Text = "86"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(189, 60)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(28, 17)
        Me.TextBox85.TabIndex = 435
        Me.TextBox85.Text = "85"
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(189, 41)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(28, 17)
        Me.TextBox84.TabIndex = 434
        Me.TextBox84.Text = "84"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.White
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(189, 22)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(28, 17)
        Me.TextBox83.TabIndex = 433
        Me.TextBox83.TabStop = False
        Me.TextBox83.Text = "83"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.White
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(189, 3)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(28, 17)
        Me.TextBox82.TabIndex = 432
        Me.TextBox82.Text = "82"
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.White
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(514, 301)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(266, 21)
        Me.TextBox63.TabIndex = 431
        Me.TextBox63.Text = "TextBox63"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.White
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(542, 458)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(182, 17)
        Me.TextBox62.TabIndex = 429
        Me.TextBox62.Text = "TextBox62"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.White
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(542, 150)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(182, 17)
        Me.TextBox61.TabIndex = 428
        Me.TextBox61.Text = "TextBox61"
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.White
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(470, 530)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(182, 17)
        Me.TextBox60.TabIndex = 427
        Me.TextBox60.Text = "TextBox60"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.White
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(470, 375)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(182, 17)
        Me.TextBox59.TabIndex = 426
        Me.TextBox59.Text = "TextBox59"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.White
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(470, 222)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(182, 17)
        Me.TextBox58.TabIndex = 425
        Me.TextBox58.Text = "TextBox58"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.White
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(470, 71)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(182, 17)
        Me.TextBox57.TabIndex = 424
        Me.TextBox57.Text = "TextBox57"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.White
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(365, 565)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(182, 17)
        Me.TextBox56.TabIndex = 423
        Me.TextBox56.Text = "TextBox56"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.White
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(365, 488)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(182, 17)
        Me.TextBox55.TabIndex = 422
        Me.TextBox55.Text = "TextBox55"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.White
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(365, 412)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(182, 17)
        Me.TextBox54.TabIndex = 421
        Me.TextBox54.Text = "TextBox54"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.White
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(365, 336)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(182, 17)
        Me.TextBox53.TabIndex = 420
        Me.TextBox53.Text = "TextBox53"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.White
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(365, 260)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(182, 17)
        Me.TextBox52.TabIndex = 419
        Me.TextBox52.Text = "TextBox52"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.White
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(365, 184)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(182, 17)
        Me.TextBox51.TabIndex = 418
        Me.TextBox51.Text = "TextBox51"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(365, 109)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(182, 17)
        Me.TextBox50.TabIndex = 417
        Me.TextBox50.Text = "TextBox50"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.White
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(365, 33)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(182, 17)
        Me.TextBox49.TabIndex = 416
        Me.TextBox49.Text = "TextBox49"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(246, 584)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(182, 17)
        Me.TextBox48.TabIndex = 415
        Me.TextBox48.Text = "TextBox48"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(246, 546)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(182, 17)
        Me.TextBox47.TabIndex = 414
        Me.TextBox47.Text = "TextBox47"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(246, 508)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(182, 17)
        Me.TextBox46.TabIndex = 413
        Me.TextBox46.Text = "TextBox46"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(246, 470)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(182, 17)
        Me.TextBox45.TabIndex = 412
        Me.TextBox45.Text = "TextBox45"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(246, 432)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(182, 17)
        Me.TextBox44.TabIndex = 411
        Me.TextBox44.Text = "TextBox44"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(246, 394)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(182, 17)
        Me.TextBox43.TabIndex = 410
        Me.TextBox43.Text = "TextBox43"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(246, 355)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(182, 17)
        Me.TextBox42.TabIndex = 409
        Me.TextBox42.Text = "TextBox42"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(246, 318)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(182, 17)
        Me.TextBox41.TabIndex = 408
        Me.TextBox41.Text = "TextBox41"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(246, 280)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(182, 17)
        Me.TextBox40.TabIndex = 407
        Me.TextBox40.Text = "TextBox40"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.White
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(246, 242)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(182, 17)
        Me.TextBox39.TabIndex = 406
        Me.TextBox39.Text = "TextBox39"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(246, 203)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(182, 17)
        Me.TextBox38.TabIndex = 405
        Me.TextBox38.Text = "TextBox38"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(246, 166)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(182, 17)
        Me.TextBox37.TabIndex = 404
        Me.TextBox37.Text = "TextBox37"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(246, 128)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(182, 17)
        Me.TextBox36.TabIndex = 403
        Me.TextBox36.Text = "TextBox36"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(246, 90)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(182, 17)
        Me.TextBox35.TabIndex = 402
        Me.TextBox35.Text = "TextBox35"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(246, 52)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(182, 17)
        Me.TextBox34.TabIndex = 401
        Me.TextBox34.Text = "TextBox34"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(246, 14)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(182, 17)
        Me.TextBox33.TabIndex = 400
        Me.TextBox33.Text = "TextBox33"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(3, 592)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(186, 17)
        Me.TextBox32.TabIndex = 399
        Me.TextBox32.Text = "TextBox32"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(3, 573)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(186, 17)
        Me.TextBox31.TabIndex = 398
        Me.TextBox31.Text = "TextBox31"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(3, 554)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(186, 17)
        Me.TextBox30.TabIndex = 397
        Me.TextBox30.Text = "TextBox30"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(3, 535)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(186, 17)
        Me.TextBox29.TabIndex = 396
        Me.TextBox29.Text = "TextBox29"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(3, 516)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(186, 17)
        Me.TextBox28.TabIndex = 395
        Me.TextBox28.Text = "TextBox28"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(3, 497)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(186, 17)
        Me.TextBox27.TabIndex = 394
        Me.TextBox27.Text = "TextBox27"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(3, 478)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(186, 17)
        Me.TextBox26.TabIndex = 393
        Me.TextBox26.Text = "TextBox26"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(3, 459)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(186, 17)
        Me.TextBox25.TabIndex = 392
        Me.TextBox25.Text = "TextBox25"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(3, 440)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(186, 17)
        Me.TextBox24.TabIndex = 391
        Me.TextBox24.Text = "TextBox24"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(3, 421)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(186, 17)
        Me.TextBox23.TabIndex = 390
        Me.TextBox23.Text = "TextBox23"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(3, 402)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(186, 17)
        Me.TextBox22.TabIndex = 389
        Me.TextBox22.Text = "TextBox22"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(3, 383)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(186, 17)
        Me.TextBox21.TabIndex = 388
        Me.TextBox21.Text = "TextBox21"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(3, 364)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(186, 17)
        Me.TextBox20.TabIndex = 387
        Me.TextBox20.Text = "TextBox20"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(3, 345)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(186, 17)
        Me.TextBox19.TabIndex = 386
        Me.TextBox19.Text = "TextBox19"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(3, 326)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(186, 17)
        Me.TextBox18.TabIndex = 385
        Me.TextBox18.Text = "TextBox18"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(3, 307)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(186, 17)
        Me.TextBox17.TabIndex = 384
        Me.TextBox17.Text = "TextBox17"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(3, 288)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(186, 17)
        Me.TextBox16.TabIndex = 383
        Me.TextBox16.Text = "TextBox16"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(3, 269)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(186, 17)
        Me.TextBox15.TabIndex = 382
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(3, 250)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(186, 17)
        Me.TextBox14.TabIndex = 381
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(3, 231)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(186, 17)
        Me.TextBox13.TabIndex = 380
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(3, 212)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(186, 17)
        Me.TextBox12.TabIndex = 379
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(3, 193)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(186, 17)
        Me.TextBox11.TabIndex = 378
        Me.TextBox11.Text = "TextBox11"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(3, 174)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(186, 17)
        Me.TextBox10.TabIndex = 377
        Me.TextBox10.Text = "TextBox10"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(3, 155)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(186, 17)
        Me.TextBox9.TabIndex = 376
        Me.TextBox9.Text = "TextBox9"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(3, 136)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(186, 17)
        Me.TextBox8.TabIndex = 375
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(3, 117)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(186, 17)
        Me.TextBox7.TabIndex = 374
        Me.TextBox7.Text = "TextBox7"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 98)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(186, 17)
        Me.TextBox6.TabIndex = 373
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(3, 79)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(186, 17)
        Me.TextBox5.TabIndex = 372
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(3, 60)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(186, 17)
        Me.TextBox4.TabIndex = 371
        Me.TextBox4.Text = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(3, 41)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(186, 17)
        Me.TextBox3.TabIndex = 370
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(3, 22)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(186, 17)
        Me.TextBox2.TabIndex = 369
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(186, 17)
        Me.TextBox1.TabIndex = 368
        Me.TextBox1.Text = "TextBox1"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Khaki
        Me.Label9.Location = New System.Drawing.Point(404, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 37)
        Me.Label9.TabIndex = 530
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Khaki
        Me.Label10.Location = New System.Drawing.Point(404, 250)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 37)
        Me.Label10.TabIndex = 531
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.Location = New System.Drawing.Point(404, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 37)
        Me.Label11.TabIndex = 532
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Khaki
        Me.Label12.Location = New System.Drawing.Point(404, 174)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 37)
        Me.Label12.TabIndex = 533
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Khaki
        Me.Label17.Location = New System.Drawing.Point(523, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 97)
        Me.Label17.TabIndex = 534
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Khaki
        Me.Label18.Location = New System.Drawing.Point(628, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 169)
        Me.Label18.TabIndex = 535
        '
        'Lab34
        '
        Me.Lab34.BackColor = System.Drawing.Color.Yellow
        Me.Lab34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab34.Location = New System.Drawing.Point(351, 695)
        Me.Lab34.Name = "Lab34"
        Me.Lab34.Size = New System.Drawing.Size(28, 19)
        Me.Lab34.TabIndex = 578
        Me.Lab34.Text = "34"
        Me.Lab34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab33
        '
        Me.Lab33.BackColor = System.Drawing.Color.Yellow
        Me.Lab33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab33.Location = New System.Drawing.Point(351, 642)
        Me.Lab33.Name = "Lab33"
        Me.Lab33.Size = New System.Drawing.Size(28, 19)
        Me.Lab33.TabIndex = 577
        Me.Lab33.Text = "33"
        Me.Lab33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab30
        '
        Me.Lab30.BackColor = System.Drawing.Color.Yellow
        Me.Lab30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab30.Location = New System.Drawing.Point(162, 679)
        Me.Lab30.Name = "Lab30"
        Me.Lab30.Size = New System.Drawing.Size(28, 19)
        Me.Lab30.TabIndex = 576
        Me.Lab30.Text = "30"
        Me.Lab30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab29
        '
        Me.Lab29.BackColor = System.Drawing.Color.Yellow
        Me.Lab29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab29.Location = New System.Drawing.Point(162, 629)
        Me.Lab29.Name = "Lab29"
        Me.Lab29.Size = New System.Drawing.Size(28, 19)
        Me.Lab29.TabIndex = 575
        Me.Lab29.Text = "29"
        Me.Lab29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox155
        '
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.ForeColor = System.Drawing.Color.Navy
        Me.TextBox155.Location = New System.Drawing.Point(381, 662)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(75, 9)
        Me.TextBox155.TabIndex = 573
        Me.TextBox155.Text = "155"
        '
        'TextBox154
        '
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.ForeColor = System.Drawing.Color.Navy
        Me.TextBox154.Location = New System.Drawing.Point(193, 698)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(75, 9)
        Me.TextBox154.TabIndex = 572
        Me.TextBox154.Text = "154"
        '
        'TextBox153
        '
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.ForeColor = System.Drawing.Color.Navy
        Me.TextBox153.Location = New System.Drawing.Point(192, 645)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(75, 9)
        Me.TextBox153.TabIndex = 571
        Me.TextBox153.Text = "153"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(378, 697)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(160, 17)
        Me.TextBox73.TabIndex = 570
        Me.TextBox73.Text = "TextBox73"
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(378, 643)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(160, 17)
        Me.TextBox72.TabIndex = 569
        Me.TextBox72.Text = "TextBox72"
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(189, 681)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(160, 17)
        Me.TextBox70.TabIndex = 567
        Me.TextBox70.Text = "TextBox70"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(188, 657)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(160, 17)
        Me.TextBox69.TabIndex = 565
        Me.TextBox69.Text = "TextBox69"
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(189, 630)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(160, 17)
        Me.TextBox68.TabIndex = 566
        Me.TextBox68.Text = "TextBox68"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(3, 690)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(160, 17)
        Me.TextBox67.TabIndex = 564
        Me.TextBox67.Text = "TextBox67"
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(3, 673)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(160, 17)
        Me.TextBox66.TabIndex = 563
        Me.TextBox66.Text = "TextBox66"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(3, 638)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(160, 17)
        Me.TextBox65.TabIndex = 562
        Me.TextBox65.Text = "TextBox65"
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(3, 622)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(160, 17)
        Me.TextBox64.TabIndex = 561
        Me.TextBox64.Text = "TextBox64"
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(189, 710)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(160, 17)
        Me.TextBox71.TabIndex = 568
        Me.TextBox71.Text = "TextBox71"
        '
        'TextBox156
        '
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.ForeColor = System.Drawing.Color.Navy
        Me.TextBox156.Location = New System.Drawing.Point(381, 716)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(75, 9)
        Me.TextBox156.TabIndex = 574
        Me.TextBox156.Text = "156"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(544, 715)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 558
        Me.Label8.Text = "7-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(544, 698)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 559
        Me.Label7.Text = "7-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(544, 681)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 560
        Me.Label6.Text = "5-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(544, 664)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 13)
        Me.Label5.TabIndex = 554
        Me.Label5.Text = "5-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(544, 647)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 553
        Me.Label4.Text = "3-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(544, 632)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 555
        Me.Label3.Text = "3-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(544, 615)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 557
        Me.Label2.Text = "2-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(544, 596)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 556
        Me.Label1.Text = "1-"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.White
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(761, 713)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(28, 17)
        Me.TextBox121.TabIndex = 552
        Me.TextBox121.Text = "121"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.White
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(761, 696)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(28, 17)
        Me.TextBox120.TabIndex = 551
        Me.TextBox120.Text = "120"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(761, 679)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(28, 17)
        Me.TextBox119.TabIndex = 550
        Me.TextBox119.Text = "119"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(761, 662)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(28, 17)
        Me.TextBox118.TabIndex = 549
        Me.TextBox118.Text = "118"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(761, 645)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(28, 17)
        Me.TextBox117.TabIndex = 548
        Me.TextBox117.Text = "117"
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(761, 628)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(28, 17)
        Me.TextBox116.TabIndex = 547
        Me.TextBox116.Text = "116"
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.White
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(761, 611)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(28, 17)
        Me.TextBox115.TabIndex = 546
        Me.TextBox115.Text = "115"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(761, 594)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(28, 17)
        Me.TextBox114.TabIndex = 545
        Me.TextBox114.Text = "114"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(564, 713)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(197, 17)
        Me.TextBox81.TabIndex = 544
        Me.TextBox81.Text = "TextBox81"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.White
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(564, 696)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(197, 17)
        Me.TextBox80.TabIndex = 543
        Me.TextBox80.Text = "TextBox80"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.White
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(564, 679)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(197, 17)
        Me.TextBox79.TabIndex = 542
        Me.TextBox79.Text = "TextBox79"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.White
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(564, 662)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(197, 17)
        Me.TextBox78.TabIndex = 541
        Me.TextBox78.Text = "TextBox78"
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.White
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(564, 645)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(197, 17)
        Me.TextBox77.TabIndex = 540
        Me.TextBox77.Text = "TextBox77"
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.White
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(564, 628)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(197, 17)
        Me.TextBox76.TabIndex = 539
        Me.TextBox76.Text = "TextBox76"
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(564, 611)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(197, 17)
        Me.TextBox75.TabIndex = 538
        Me.TextBox75.Text = "TextBox75"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.White
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(564, 594)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(197, 17)
        Me.TextBox74.TabIndex = 537
        Me.TextBox74.Text = "TextBox74"
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(658, 71)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(132, 14)
        Me.TextBox160.TabIndex = 528
        Me.TextBox160.Text = "TextBox160"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Khaki
        Me.Label13.Location = New System.Drawing.Point(404, 328)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 37)
        Me.Label13.TabIndex = 579
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(404, 404)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 37)
        Me.Label14.TabIndex = 580
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Khaki
        Me.Label15.Location = New System.Drawing.Point(404, 478)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 37)
        Me.Label15.TabIndex = 581
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Khaki
        Me.Label16.Location = New System.Drawing.Point(404, 556)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 37)
        Me.Label16.TabIndex = 582
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Khaki
        Me.Label19.Location = New System.Drawing.Point(523, 188)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 97)
        Me.Label19.TabIndex = 583
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Khaki
        Me.Label20.Location = New System.Drawing.Point(523, 341)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 97)
        Me.Label20.TabIndex = 584
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Khaki
        Me.Label21.Location = New System.Drawing.Point(523, 493)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 97)
        Me.Label21.TabIndex = 585
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Khaki
        Me.Label22.Location = New System.Drawing.Point(628, 385)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 169)
        Me.Label22.TabIndex = 586
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Khaki
        Me.Label23.Location = New System.Drawing.Point(700, 163)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 320)
        Me.Label23.TabIndex = 587
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(760, 132)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 589
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.Location = New System.Drawing.Point(756, 96)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintIcon.TabIndex = 588
        Me.PictPrintIcon.TabStop = False
        '
        'LabRGC
        '
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGC.ForeColor = System.Drawing.Color.Green
        Me.LabRGC.Location = New System.Drawing.Point(756, 164)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(34, 14)
        Me.LabRGC.TabIndex = 896
        Me.LabRGC.Text = "RGC"
        Me.LabRGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormTABINT32
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Goldenrod
        Me.ClientSize = New System.Drawing.Size(792, 735)
        Me.Controls.Add(Me.LabRGC)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.Lab34)
        Me.Controls.Add(Me.Lab33)
        Me.Controls.Add(Me.Lab30)
        Me.Controls.Add(Me.Lab29)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox120)
        Me.Controls.Add(Me.TextBox119)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.TextBox114)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.Lab35)
        Me.Controls.Add(Me.Lab32)
        Me.Controls.Add(Me.Lab31)
        Me.Controls.Add(Me.Lab28)
        Me.Controls.Add(Me.Lab27)
        Me.Controls.Add(Me.Lab26)
        Me.Controls.Add(Me.Lab25)
        Me.Controls.Add(Me.Lab24)
        Me.Controls.Add(Me.Lab23)
        Me.Controls.Add(Me.Lab22)
        Me.Controls.Add(Me.Lab21)
        Me.Controls.Add(Me.Lab20)
        Me.Controls.Add(Me.Lab19)
        Me.Controls.Add(Me.Lab18)
        Me.Controls.Add(Me.Lab17)
        Me.Controls.Add(Me.Lab16)
        Me.Controls.Add(Me.Lab15)
        Me.Controls.Add(Me.Lab14)
        Me.Controls.Add(Me.Lab13)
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
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.TextBox145)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.TextBox140)
        Me.Controls.Add(Me.TextBox139)
        Me.Controls.Add(Me.TextBox138)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox133)
        Me.Controls.Add(Me.TextBox132)
        Me.Controls.Add(Me.TextBox131)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox126)
        Me.Controls.Add(Me.TextBox125)
        Me.Controls.Add(Me.TextBox124)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.TextBox104)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.TextBox99)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.TextBox97)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox82)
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
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox32)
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
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.KeyPreview = True
        Me.Name = "FormTABINT32"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "FormTABINT32"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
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
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Lab34 As System.Windows.Forms.Label
    Friend WithEvents Lab33 As System.Windows.Forms.Label
    Friend WithEvents Lab30 As System.Windows.Forms.Label
    Friend WithEvents Lab29 As System.Windows.Forms.Label
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
End Class
