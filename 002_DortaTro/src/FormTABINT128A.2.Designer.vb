Partial Class FormTABINT128A
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'Lab6
        '
        Me.Lab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab6.Location = New System.Drawing.Point(217, 158)
        Me.Lab6.Name = "Lab6"
        Me.Lab6.Size = New System.Drawing.Size(28, 19)
        Me.Lab6.TabIndex = 823
        Me.Lab6.Text = "6"
        Me.Lab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab5
        '
        Me.Lab5.BackColor = System.Drawing.Color.Yellow
        Me.Lab5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab5.Location = New System.Drawing.Point(217, 126)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(28, 19)
        Me.Lab5.TabIndex = 822
        Me.Lab5.Text = "5"
        Me.Lab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab4
        '
        Me.Lab4.BackColor = System.Drawing.Color.Yellow
        Me.Lab4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab4.Location = New System.Drawing.Point(217, 98)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(28, 19)
        Me.Lab4.TabIndex = 821
        Me.Lab4.Text = "4"
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3
        '
        Me.Lab3.BackColor = System.Drawing.Color.Yellow
        Me.Lab3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3.Location = New System.Drawing.Point(217, 68)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(28, 19)
        Me.Lab3.TabIndex = 820
        Me.Lab3.Text = "3"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab2
        '
        Me.Lab2.BackColor = System.Drawing.Color.Yellow
        Me.Lab2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2.Location = New System.Drawing.Point(217, 34)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(28, 19)
        Me.Lab2.TabIndex = 819
        Me.Lab2.Text = "2"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.Yellow
        Me.Lab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1.Location = New System.Drawing.Point(217, 4)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(28, 19)
        Me.Lab1.TabIndex = 818
        Me.Lab1.Text = "1"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.Color.White
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox279.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox279.ForeColor = System.Drawing.Color.Navy
        Me.TextBox279.Location = New System.Drawing.Point(714, 734)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(75, 9)
        Me.TextBox279.TabIndex = 808
        Me.TextBox279.Tag = "Big181"
        Me.TextBox279.Text = "279"
        '
        'TextBox277
        '
        Me.TextBox277.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox277.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox277.ForeColor = System.Drawing.Color.Navy
        Me.TextBox277.Location = New System.Drawing.Point(648, 854)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(75, 9)
        Me.TextBox277.TabIndex = 806
        Me.TextBox277.Tag = "Big182"
        Me.TextBox277.Text = "277"
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.Color.White
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox276.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox276.ForeColor = System.Drawing.Color.Navy
        Me.TextBox276.Location = New System.Drawing.Point(648, 613)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New System.Drawing.Size(75, 9)
        Me.TextBox276.TabIndex = 805
        Me.TextBox276.Tag = "Big180"
        Me.TextBox276.Text = "276"
        '
        'TextBox275
        '
        Me.TextBox275.BackColor = System.Drawing.Color.White
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox275.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox275.ForeColor = System.Drawing.Color.Navy
        Me.TextBox275.Location = New System.Drawing.Point(648, 372)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New System.Drawing.Size(75, 9)
        Me.TextBox275.TabIndex = 804
        Me.TextBox275.Tag = "Big177"
        Me.TextBox275.Text = "275"
        '
        'TextBox274
        '
        Me.TextBox274.BackColor = System.Drawing.Color.White
        Me.TextBox274.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox274.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox274.ForeColor = System.Drawing.Color.Navy
        Me.TextBox274.Location = New System.Drawing.Point(648, 131)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(75, 9)
        Me.TextBox274.TabIndex = 803
        Me.TextBox274.Tag = "Big175"
        Me.TextBox274.Text = "274"
        '
        'TextBox273
        '
        Me.TextBox273.BackColor = System.Drawing.Color.White
        Me.TextBox273.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox273.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox273.ForeColor = System.Drawing.Color.Navy
        Me.TextBox273.Location = New System.Drawing.Point(576, 911)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New System.Drawing.Size(75, 9)
        Me.TextBox273.TabIndex = 802
        Me.TextBox273.Tag = "Big185"
        Me.TextBox273.Text = "273"
        '
        'TextBox272
        '
        Me.TextBox272.BackColor = System.Drawing.Color.White
        Me.TextBox272.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox272.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox272.ForeColor = System.Drawing.Color.Navy
        Me.TextBox272.Location = New System.Drawing.Point(576, 793)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New System.Drawing.Size(75, 9)
        Me.TextBox272.TabIndex = 801
        Me.TextBox272.Tag = "Big184"
        Me.TextBox272.Text = "272"
        '
        'TextBox271
        '
        Me.TextBox271.BackColor = System.Drawing.Color.White
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox271.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox271.ForeColor = System.Drawing.Color.Navy
        Me.TextBox271.Location = New System.Drawing.Point(576, 671)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(75, 9)
        Me.TextBox271.TabIndex = 800
        Me.TextBox271.Tag = "Big174"
        Me.TextBox271.Text = "271"
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.White
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox270.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270.ForeColor = System.Drawing.Color.Navy
        Me.TextBox270.Location = New System.Drawing.Point(576, 552)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(75, 9)
        Me.TextBox270.TabIndex = 799
        Me.TextBox270.Tag = "Big173"
        Me.TextBox270.Text = "270"
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.White
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox269.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.ForeColor = System.Drawing.Color.Navy
        Me.TextBox269.Location = New System.Drawing.Point(576, 432)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(75, 9)
        Me.TextBox269.TabIndex = 798
        Me.TextBox269.Tag = "Big172"
        Me.TextBox269.Text = "269"
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.White
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.ForeColor = System.Drawing.Color.Navy
        Me.TextBox268.Location = New System.Drawing.Point(576, 311)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(75, 9)
        Me.TextBox268.TabIndex = 797
        Me.TextBox268.Tag = "Big171"
        Me.TextBox268.Text = "268"
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.White
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox267.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox267.ForeColor = System.Drawing.Color.Navy
        Me.TextBox267.Location = New System.Drawing.Point(576, 191)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(75, 9)
        Me.TextBox267.TabIndex = 796
        Me.TextBox267.Tag = "Big170"
        Me.TextBox267.Text = "267"
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.White
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox266.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox266.ForeColor = System.Drawing.Color.Navy
        Me.TextBox266.Location = New System.Drawing.Point(576, 70)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(75, 9)
        Me.TextBox266.TabIndex = 795
        Me.TextBox266.Tag = "Big169"
        Me.TextBox266.Text = "266"
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.White
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox265.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox265.ForeColor = System.Drawing.Color.Navy
        Me.TextBox265.Location = New System.Drawing.Point(471, 942)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(75, 9)
        Me.TextBox265.TabIndex = 794
        Me.TextBox265.Tag = "Big187"
        Me.TextBox265.Text = "265"
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.White
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox264.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox264.ForeColor = System.Drawing.Color.Navy
        Me.TextBox264.Location = New System.Drawing.Point(470, 881)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(75, 9)
        Me.TextBox264.TabIndex = 793
        Me.TextBox264.Tag = "Big186"
        Me.TextBox264.Text = "264"
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.White
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox263.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.ForeColor = System.Drawing.Color.Navy
        Me.TextBox263.Location = New System.Drawing.Point(471, 822)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(75, 9)
        Me.TextBox263.TabIndex = 792
        Me.TextBox263.Tag = "Big188"
        Me.TextBox263.Text = "263"
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.White
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox262.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox262.ForeColor = System.Drawing.Color.Navy
        Me.TextBox262.Location = New System.Drawing.Point(471, 762)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(75, 9)
        Me.TextBox262.TabIndex = 791
        Me.TextBox262.Tag = "Big183"
        Me.TextBox262.Text = "262"
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.White
        Me.TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox261.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox261.ForeColor = System.Drawing.Color.Navy
        Me.TextBox261.Location = New System.Drawing.Point(471, 701)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(75, 9)
        Me.TextBox261.TabIndex = 790
        Me.TextBox261.Tag = "Big168"
        Me.TextBox261.Text = "261"
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.White
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox260.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260.ForeColor = System.Drawing.Color.Navy
        Me.TextBox260.Location = New System.Drawing.Point(470, 641)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(75, 9)
        Me.TextBox260.TabIndex = 789
        Me.TextBox260.Tag = "Big167"
        Me.TextBox260.Text = "260"
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.White
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox259.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox259.ForeColor = System.Drawing.Color.Navy
        Me.TextBox259.Location = New System.Drawing.Point(471, 582)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(75, 9)
        Me.TextBox259.TabIndex = 788
        Me.TextBox259.Tag = "Big166"
        Me.TextBox259.Text = "259"
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.White
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox258.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox258.ForeColor = System.Drawing.Color.Navy
        Me.TextBox258.Location = New System.Drawing.Point(471, 520)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(75, 9)
        Me.TextBox258.TabIndex = 787
        Me.TextBox258.Tag = "Big165"
        Me.TextBox258.Text = "258"
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.White
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox257.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.ForeColor = System.Drawing.Color.Navy
        Me.TextBox257.Location = New System.Drawing.Point(471, 461)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(75, 9)
        Me.TextBox257.TabIndex = 786
        Me.TextBox257.Tag = "Big164"
        Me.TextBox257.Text = "257"
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.White
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.ForeColor = System.Drawing.Color.Navy
        Me.TextBox256.Location = New System.Drawing.Point(471, 400)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(75, 9)
        Me.TextBox256.TabIndex = 785
        Me.TextBox256.Tag = "Big163"
        Me.TextBox256.Text = "256"
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.Color.White
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox255.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.ForeColor = System.Drawing.Color.Navy
        Me.TextBox255.Location = New System.Drawing.Point(471, 340)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(75, 9)
        Me.TextBox255.TabIndex = 784
        Me.TextBox255.Tag = "Big162"
        Me.TextBox255.Text = "255"
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.Color.White
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox254.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox254.ForeColor = System.Drawing.Color.Navy
        Me.TextBox254.Location = New System.Drawing.Point(470, 279)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(75, 9)
        Me.TextBox254.TabIndex = 783
        Me.TextBox254.Tag = "Big161"
        Me.TextBox254.Text = "254"
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.White
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox253.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.ForeColor = System.Drawing.Color.Navy
        Me.TextBox253.Location = New System.Drawing.Point(471, 220)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(75, 9)
        Me.TextBox253.TabIndex = 782
        Me.TextBox253.Tag = "Big160"
        Me.TextBox253.Text = "253"
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.White
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox252.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.ForeColor = System.Drawing.Color.Navy
        Me.TextBox252.Location = New System.Drawing.Point(471, 160)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(75, 9)
        Me.TextBox252.TabIndex = 781
        Me.TextBox252.Tag = "Big159"
        Me.TextBox252.Text = "252"
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.White
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox251.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.ForeColor = System.Drawing.Color.Navy
        Me.TextBox251.Location = New System.Drawing.Point(471, 100)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(75, 9)
        Me.TextBox251.TabIndex = 780
        Me.TextBox251.Tag = "Big157"
        Me.TextBox251.Text = "251"
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.White
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.ForeColor = System.Drawing.Color.Navy
        Me.TextBox250.Location = New System.Drawing.Point(471, 38)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(75, 9)
        Me.TextBox250.TabIndex = 779
        Me.TextBox250.Tag = "Big158"
        Me.TextBox250.Text = "250"
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.White
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.ForeColor = System.Drawing.Color.Navy
        Me.TextBox249.Location = New System.Drawing.Point(247, 958)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(75, 9)
        Me.TextBox249.TabIndex = 778
        Me.TextBox249.Tag = "Big156"
        Me.TextBox249.Text = "249"
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.White
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.ForeColor = System.Drawing.Color.Navy
        Me.TextBox248.Location = New System.Drawing.Point(247, 926)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(75, 9)
        Me.TextBox248.TabIndex = 777
        Me.TextBox248.Tag = "Big155"
        Me.TextBox248.Text = "248"
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.White
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.ForeColor = System.Drawing.Color.Navy
        Me.TextBox247.Location = New System.Drawing.Point(247, 895)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(75, 9)
        Me.TextBox247.TabIndex = 776
        Me.TextBox247.Tag = "Big154"
        Me.TextBox247.Text = "247"
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.White
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.ForeColor = System.Drawing.Color.Navy
        Me.TextBox246.Location = New System.Drawing.Point(247, 864)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(75, 9)
        Me.TextBox246.TabIndex = 775
        Me.TextBox246.Tag = "Big153"
        Me.TextBox246.Text = "246"
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.White
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox245.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.ForeColor = System.Drawing.Color.Navy
        Me.TextBox245.Location = New System.Drawing.Point(247, 836)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(75, 9)
        Me.TextBox245.TabIndex = 774
        Me.TextBox245.Tag = "Big152"
        Me.TextBox245.Text = "245"
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.White
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox244.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox244.ForeColor = System.Drawing.Color.Navy
        Me.TextBox244.Location = New System.Drawing.Point(247, 804)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(75, 9)
        Me.TextBox244.TabIndex = 773
        Me.TextBox244.Tag = "Big151"
        Me.TextBox244.Text = "244"
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.White
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox243.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox243.ForeColor = System.Drawing.Color.Navy
        Me.TextBox243.Location = New System.Drawing.Point(247, 775)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(75, 9)
        Me.TextBox243.TabIndex = 772
        Me.TextBox243.Tag = "Big150"
        Me.TextBox243.Text = "243"
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.White
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox242.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox242.ForeColor = System.Drawing.Color.Navy
        Me.TextBox242.Location = New System.Drawing.Point(247, 743)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(75, 9)
        Me.TextBox242.TabIndex = 771
        Me.TextBox242.Tag = "Big149"
        Me.TextBox242.Text = "242"
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.White
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox241.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox241.ForeColor = System.Drawing.Color.Navy
        Me.TextBox241.Location = New System.Drawing.Point(247, 716)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(75, 9)
        Me.TextBox241.TabIndex = 770
        Me.TextBox241.Tag = "Big148"
        Me.TextBox241.Text = "241"
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.White
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox240.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox240.ForeColor = System.Drawing.Color.Navy
        Me.TextBox240.Location = New System.Drawing.Point(247, 683)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(75, 9)
        Me.TextBox240.TabIndex = 769
        Me.TextBox240.Tag = "Big147"
        Me.TextBox240.Text = "240"
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.White
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.ForeColor = System.Drawing.Color.Navy
        Me.TextBox239.Location = New System.Drawing.Point(247, 654)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(75, 9)
        Me.TextBox239.TabIndex = 768
        Me.TextBox239.Tag = "Big146"
        Me.TextBox239.Text = "239"
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.White
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox238.ForeColor = System.Drawing.Color.Navy
        Me.TextBox238.Location = New System.Drawing.Point(247, 624)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(75, 9)
        Me.TextBox238.TabIndex = 767
        Me.TextBox238.Tag = "Big145"
        Me.TextBox238.Text = "238"
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.White
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox237.ForeColor = System.Drawing.Color.Navy
        Me.TextBox237.Location = New System.Drawing.Point(247, 593)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(75, 9)
        Me.TextBox237.TabIndex = 766
        Me.TextBox237.Tag = "Big144"
        Me.TextBox237.Text = "237"
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.White
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox236.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox236.ForeColor = System.Drawing.Color.Navy
        Me.TextBox236.Location = New System.Drawing.Point(247, 564)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(75, 9)
        Me.TextBox236.TabIndex = 765
        Me.TextBox236.Tag = "Big143"
        Me.TextBox236.Text = "236"
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.White
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox235.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox235.ForeColor = System.Drawing.Color.Navy
        Me.TextBox235.Location = New System.Drawing.Point(247, 533)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(75, 9)
        Me.TextBox235.TabIndex = 764
        Me.TextBox235.Tag = "Big142"
        Me.TextBox235.Text = "235"
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.White
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox234.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.ForeColor = System.Drawing.Color.Navy
        Me.TextBox234.Location = New System.Drawing.Point(247, 503)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(75, 9)
        Me.TextBox234.TabIndex = 763
        Me.TextBox234.Tag = "Big141"
        Me.TextBox234.Text = "234"
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.White
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox233.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.ForeColor = System.Drawing.Color.Navy
        Me.TextBox233.Location = New System.Drawing.Point(247, 474)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(75, 9)
        Me.TextBox233.TabIndex = 762
        Me.TextBox233.Tag = "Big140"
        Me.TextBox233.Text = "233"
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.White
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox232.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox232.ForeColor = System.Drawing.Color.Navy
        Me.TextBox232.Location = New System.Drawing.Point(247, 443)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(75, 9)
        Me.TextBox232.TabIndex = 761
        Me.TextBox232.Tag = "Big139"
        Me.TextBox232.Text = "232"
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.White
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox231.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox231.ForeColor = System.Drawing.Color.Navy
        Me.TextBox231.Location = New System.Drawing.Point(247, 414)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(75, 9)
        Me.TextBox231.TabIndex = 760
        Me.TextBox231.Tag = "Big138"
        Me.TextBox231.Text = "231"
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.White
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox230.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230.ForeColor = System.Drawing.Color.Navy
        Me.TextBox230.Location = New System.Drawing.Point(247, 382)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(75, 9)
        Me.TextBox230.TabIndex = 759
        Me.TextBox230.Tag = "Big137"
        Me.TextBox230.Text = "230"
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.White
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox229.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox229.ForeColor = System.Drawing.Color.Navy
        Me.TextBox229.Location = New System.Drawing.Point(247, 354)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(75, 9)
        Me.TextBox229.TabIndex = 758
        Me.TextBox229.Tag = "Big136"
        Me.TextBox229.Text = "229"
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.White
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox228.ForeColor = System.Drawing.Color.Navy
        Me.TextBox228.Location = New System.Drawing.Point(247, 322)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(75, 9)
        Me.TextBox228.TabIndex = 757
        Me.TextBox228.Tag = "Big135"
        Me.TextBox228.Text = "228"
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.White
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox227.ForeColor = System.Drawing.Color.Navy
        Me.TextBox227.Location = New System.Drawing.Point(247, 293)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(75, 9)
        Me.TextBox227.TabIndex = 756
        Me.TextBox227.Tag = "Big134"
        Me.TextBox227.Text = "227"
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.White
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox226.ForeColor = System.Drawing.Color.Navy
        Me.TextBox226.Location = New System.Drawing.Point(247, 262)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(75, 9)
        Me.TextBox226.TabIndex = 755
        Me.TextBox226.Tag = "Big133"
        Me.TextBox226.Text = "226"
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.White
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox225.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox225.ForeColor = System.Drawing.Color.Navy
        Me.TextBox225.Location = New System.Drawing.Point(247, 233)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(75, 9)
        Me.TextBox225.TabIndex = 754
        Me.TextBox225.Tag = "Big132"
        Me.TextBox225.Text = "225"
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.White
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox224.ForeColor = System.Drawing.Color.Navy
        Me.TextBox224.Location = New System.Drawing.Point(247, 202)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(75, 9)
        Me.TextBox224.TabIndex = 753
        Me.TextBox224.Tag = "Big131"
        Me.TextBox224.Text = "224"
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.White
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox223.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox223.ForeColor = System.Drawing.Color.Navy
        Me.TextBox223.Location = New System.Drawing.Point(247, 172)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(75, 9)
        Me.TextBox223.TabIndex = 752
        Me.TextBox223.Tag = "Big130"
        Me.TextBox223.Text = "223"
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.White
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox222.ForeColor = System.Drawing.Color.Navy
        Me.TextBox222.Location = New System.Drawing.Point(247, 142)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(75, 9)
        Me.TextBox222.TabIndex = 751
        Me.TextBox222.Tag = "Big129"
        Me.TextBox222.Text = "222"
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.White
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.ForeColor = System.Drawing.Color.Navy
        Me.TextBox221.Location = New System.Drawing.Point(247, 113)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(75, 9)
        Me.TextBox221.TabIndex = 750
        Me.TextBox221.Tag = "Big128"
        Me.TextBox221.Text = "221"
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.White
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.ForeColor = System.Drawing.Color.Navy
        Me.TextBox220.Location = New System.Drawing.Point(247, 82)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(75, 9)
        Me.TextBox220.TabIndex = 749
        Me.TextBox220.Tag = "Big127"
        Me.TextBox220.Text = "220"
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.White
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox219.ForeColor = System.Drawing.Color.Navy
        Me.TextBox219.Location = New System.Drawing.Point(248, 53)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(75, 9)
        Me.TextBox219.TabIndex = 748
        Me.TextBox219.Tag = "Big126"
        Me.TextBox219.Text = "219"
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.White
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.ForeColor = System.Drawing.Color.Navy
        Me.TextBox218.Location = New System.Drawing.Point(247, 22)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(75, 9)
        Me.TextBox218.TabIndex = 747
        Me.TextBox218.Tag = "Big125"
        Me.TextBox218.Text = "218"
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(188, 946)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(28, 17)
        Me.TextBox209.TabIndex = 738
        Me.TextBox209.Tag = "Big64"
        Me.TextBox209.Text = "209"
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.Location = New System.Drawing.Point(188, 931)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(28, 17)
        Me.TextBox208.TabIndex = 737
        Me.TextBox208.Tag = "Big63"
        Me.TextBox208.Text = "208"
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.White
        Me.TextBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(188, 916)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(28, 17)
        Me.TextBox207.TabIndex = 736
        Me.TextBox207.Tag = "Big62"
        Me.TextBox207.Text = "207"
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.White
        Me.TextBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(188, 901)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(28, 17)
        Me.TextBox206.TabIndex = 735
        Me.TextBox206.Tag = "Big61"
        Me.TextBox206.Text = "206"
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(188, 886)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(28, 17)
        Me.TextBox205.TabIndex = 734
        Me.TextBox205.Tag = "Big60"
        Me.TextBox205.Text = "205"
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(188, 871)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(28, 17)
        Me.TextBox204.TabIndex = 733
        Me.TextBox204.Tag = "Big59"
        Me.TextBox204.Text = "204"
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.White
        Me.TextBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(188, 856)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(28, 17)
        Me.TextBox203.TabIndex = 732
        Me.TextBox203.Tag = "Big58"
        Me.TextBox203.Text = "203"
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.White
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(188, 841)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(28, 17)
        Me.TextBox202.TabIndex = 731
        Me.TextBox202.Tag = "Big57"
        Me.TextBox202.Text = "202"
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(188, 826)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(28, 17)
        Me.TextBox201.TabIndex = 730
        Me.TextBox201.Tag = "Big56"
        Me.TextBox201.Text = "201"
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(188, 811)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(28, 17)
        Me.TextBox200.TabIndex = 729
        Me.TextBox200.Tag = "Big55"
        Me.TextBox200.Text = "200"
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.White
        Me.TextBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.Location = New System.Drawing.Point(188, 796)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(28, 17)
        Me.TextBox199.TabIndex = 728
        Me.TextBox199.Tag = "Big54"
        Me.TextBox199.Text = "199"
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.White
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(188, 781)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(28, 17)
        Me.TextBox198.TabIndex = 727
        Me.TextBox198.Tag = "Big53"
        Me.TextBox198.Text = "198"
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(188, 766)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(28, 17)
        Me.TextBox197.TabIndex = 726
        Me.TextBox197.Tag = "Big52"
        Me.TextBox197.Text = "197"
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(188, 751)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(28, 17)
        Me.TextBox196.TabIndex = 725
        Me.TextBox196.Tag = "Big51"
        Me.TextBox196.Text = "196"
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.White
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(188, 736)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(28, 17)
        Me.TextBox195.TabIndex = 724
        Me.TextBox195.Tag = "Big50"
        Me.TextBox195.Text = "195"
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.White
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(188, 721)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(28, 17)
        Me.TextBox194.TabIndex = 723
        Me.TextBox194.Tag = "Big49"
        Me.TextBox194.Text = "194"
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(188, 706)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(28, 17)
        Me.TextBox193.TabIndex = 722
        Me.TextBox193.Tag = "Big48"
        Me.TextBox193.Text = "193"
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

End Class
