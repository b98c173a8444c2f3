Partial Class FormTABINT128B
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Lab39
        '
        Me.Lab39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab39.Location = New System.Drawing.Point(218, 191)
        Me.Lab39.Name = "Lab39"
        Me.Lab39.Size = New System.Drawing.Size(28, 19)
        Me.Lab39.TabIndex = 1179
        Me.Lab39.Text = "39"
        Me.Lab39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab38
        '
        Me.Lab38.BackColor = System.Drawing.Color.Yellow
        Me.Lab38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab38.Location = New System.Drawing.Point(218, 163)
        Me.Lab38.Name = "Lab38"
        Me.Lab38.Size = New System.Drawing.Size(28, 19)
        Me.Lab38.TabIndex = 1178
        Me.Lab38.Text = "38"
        Me.Lab38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab37
        '
        Me.Lab37.BackColor = System.Drawing.Color.Yellow
        Me.Lab37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab37.Location = New System.Drawing.Point(218, 131)
        Me.Lab37.Name = "Lab37"
        Me.Lab37.Size = New System.Drawing.Size(28, 19)
        Me.Lab37.TabIndex = 1177
        Me.Lab37.Text = "37"
        Me.Lab37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab36
        '
        Me.Lab36.BackColor = System.Drawing.Color.Yellow
        Me.Lab36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab36.Location = New System.Drawing.Point(218, 103)
        Me.Lab36.Name = "Lab36"
        Me.Lab36.Size = New System.Drawing.Size(28, 19)
        Me.Lab36.TabIndex = 1176
        Me.Lab36.Text = "36"
        Me.Lab36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab35
        '
        Me.Lab35.BackColor = System.Drawing.Color.Yellow
        Me.Lab35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab35.Location = New System.Drawing.Point(218, 73)
        Me.Lab35.Name = "Lab35"
        Me.Lab35.Size = New System.Drawing.Size(28, 19)
        Me.Lab35.TabIndex = 1175
        Me.Lab35.Text = "35"
        Me.Lab35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab34
        '
        Me.Lab34.BackColor = System.Drawing.Color.Yellow
        Me.Lab34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab34.Location = New System.Drawing.Point(218, 39)
        Me.Lab34.Name = "Lab34"
        Me.Lab34.Size = New System.Drawing.Size(28, 19)
        Me.Lab34.TabIndex = 1174
        Me.Lab34.Text = "34"
        Me.Lab34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab33
        '
        Me.Lab33.BackColor = System.Drawing.Color.Yellow
        Me.Lab33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab33.Location = New System.Drawing.Point(218, 9)
        Me.Lab33.Name = "Lab33"
        Me.Lab33.Size = New System.Drawing.Size(28, 19)
        Me.Lab33.TabIndex = 1173
        Me.Lab33.Text = "33"
        Me.Lab33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.Color.White
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox279.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox279.ForeColor = System.Drawing.Color.Navy
        Me.TextBox279.Location = New System.Drawing.Point(715, 739)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(75, 9)
        Me.TextBox279.TabIndex = 1172
        Me.TextBox279.Tag = "Big494"
        Me.TextBox279.Text = "279"
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.Color.White
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox278.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox278.ForeColor = System.Drawing.Color.Navy
        Me.TextBox278.Location = New System.Drawing.Point(715, 256)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(75, 9)
        Me.TextBox278.TabIndex = 1171
        Me.TextBox278.Tag = "Big489"
        Me.TextBox278.Text = "278"
        '
        'TextBox277
        '
        Me.TextBox277.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox277.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox277.ForeColor = System.Drawing.Color.Navy
        Me.TextBox277.Location = New System.Drawing.Point(649, 859)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(75, 9)
        Me.TextBox277.TabIndex = 1170
        Me.TextBox277.Tag = "Big495"
        Me.TextBox277.Text = "277"
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.Color.White
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox276.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox276.ForeColor = System.Drawing.Color.Navy
        Me.TextBox276.Location = New System.Drawing.Point(649, 618)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New System.Drawing.Size(75, 9)
        Me.TextBox276.TabIndex = 1169
        Me.TextBox276.Tag = "Big493"
        Me.TextBox276.Text = "276"
        '
        'TextBox275
        '
        Me.TextBox275.BackColor = System.Drawing.Color.White
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox275.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox275.ForeColor = System.Drawing.Color.Navy
        Me.TextBox275.Location = New System.Drawing.Point(649, 377)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New System.Drawing.Size(75, 9)
        Me.TextBox275.TabIndex = 1168
        Me.TextBox275.Tag = "Big490"
        Me.TextBox275.Text = "275"
        '
        'TextBox274
        '
        Me.TextBox274.BackColor = System.Drawing.Color.White
        Me.TextBox274.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox274.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox274.ForeColor = System.Drawing.Color.Navy
        Me.TextBox274.Location = New System.Drawing.Point(649, 136)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(75, 9)
        Me.TextBox274.TabIndex = 1167
        Me.TextBox274.Tag = "Big488"
        Me.TextBox274.Text = "274"
        '
        'TextBox273
        '
        Me.TextBox273.BackColor = System.Drawing.Color.White
        Me.TextBox273.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox273.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox273.ForeColor = System.Drawing.Color.Navy
        Me.TextBox273.Location = New System.Drawing.Point(577, 916)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New System.Drawing.Size(75, 9)
        Me.TextBox273.TabIndex = 1166
        Me.TextBox273.Tag = "Big498"
        Me.TextBox273.Text = "273"
        '
        'TextBox272
        '
        Me.TextBox272.BackColor = System.Drawing.Color.White
        Me.TextBox272.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox272.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox272.ForeColor = System.Drawing.Color.Navy
        Me.TextBox272.Location = New System.Drawing.Point(577, 798)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New System.Drawing.Size(75, 9)
        Me.TextBox272.TabIndex = 1165
        Me.TextBox272.Tag = "Big497"
        Me.TextBox272.Text = "272"
        '
        'TextBox271
        '
        Me.TextBox271.BackColor = System.Drawing.Color.White
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox271.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox271.ForeColor = System.Drawing.Color.Navy
        Me.TextBox271.Location = New System.Drawing.Point(577, 676)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(75, 9)
        Me.TextBox271.TabIndex = 1164
        Me.TextBox271.Tag = "Big487"
        Me.TextBox271.Text = "271"
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.White
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox270.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270.ForeColor = System.Drawing.Color.Navy
        Me.TextBox270.Location = New System.Drawing.Point(577, 557)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(75, 9)
        Me.TextBox270.TabIndex = 1163
        Me.TextBox270.Tag = "Big486"
        Me.TextBox270.Text = "270"
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.White
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox269.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.ForeColor = System.Drawing.Color.Navy
        Me.TextBox269.Location = New System.Drawing.Point(577, 437)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(75, 9)
        Me.TextBox269.TabIndex = 1162
        Me.TextBox269.Tag = "Big485"
        Me.TextBox269.Text = "269"
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.White
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.ForeColor = System.Drawing.Color.Navy
        Me.TextBox268.Location = New System.Drawing.Point(577, 316)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(75, 9)
        Me.TextBox268.TabIndex = 1161
        Me.TextBox268.Tag = "Big484"
        Me.TextBox268.Text = "268"
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.White
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox267.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox267.ForeColor = System.Drawing.Color.Navy
        Me.TextBox267.Location = New System.Drawing.Point(577, 196)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(75, 9)
        Me.TextBox267.TabIndex = 1160
        Me.TextBox267.Tag = "Big483"
        Me.TextBox267.Text = "267"
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.White
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox266.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox266.ForeColor = System.Drawing.Color.Navy
        Me.TextBox266.Location = New System.Drawing.Point(577, 75)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(75, 9)
        Me.TextBox266.TabIndex = 1159
        Me.TextBox266.Tag = "Big482"
        Me.TextBox266.Text = "266"
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.White
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox265.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox265.ForeColor = System.Drawing.Color.Navy
        Me.TextBox265.Location = New System.Drawing.Point(472, 947)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(75, 9)
        Me.TextBox265.TabIndex = 1158
        Me.TextBox265.Tag = "Big500"
        Me.TextBox265.Text = "265"
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.White
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox264.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox264.ForeColor = System.Drawing.Color.Navy
        Me.TextBox264.Location = New System.Drawing.Point(471, 886)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(75, 9)
        Me.TextBox264.TabIndex = 1157
        Me.TextBox264.Tag = "Big499"
        Me.TextBox264.Text = "264"
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.White
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox263.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.ForeColor = System.Drawing.Color.Navy
        Me.TextBox263.Location = New System.Drawing.Point(472, 827)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(75, 9)
        Me.TextBox263.TabIndex = 1156
        Me.TextBox263.Tag = "Big501"
        Me.TextBox263.Text = "263"
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.White
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox262.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox262.ForeColor = System.Drawing.Color.Navy
        Me.TextBox262.Location = New System.Drawing.Point(472, 767)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(75, 9)
        Me.TextBox262.TabIndex = 1155
        Me.TextBox262.Tag = "Big496"
        Me.TextBox262.Text = "262"
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.White
        Me.TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox261.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox261.ForeColor = System.Drawing.Color.Navy
        Me.TextBox261.Location = New System.Drawing.Point(472, 706)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(75, 9)
        Me.TextBox261.TabIndex = 1154
        Me.TextBox261.Tag = "Big481"
        Me.TextBox261.Text = "261"
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.White
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox260.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260.ForeColor = System.Drawing.Color.Navy
        Me.TextBox260.Location = New System.Drawing.Point(471, 646)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(75, 9)
        Me.TextBox260.TabIndex = 1153
        Me.TextBox260.Tag = "Big480"
        Me.TextBox260.Text = "260"
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.White
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox259.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox259.ForeColor = System.Drawing.Color.Navy
        Me.TextBox259.Location = New System.Drawing.Point(472, 587)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(75, 9)
        Me.TextBox259.TabIndex = 1152
        Me.TextBox259.Tag = "Big479"
        Me.TextBox259.Text = "259"
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.White
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox258.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox258.ForeColor = System.Drawing.Color.Navy
        Me.TextBox258.Location = New System.Drawing.Point(472, 525)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(75, 9)
        Me.TextBox258.TabIndex = 1151
        Me.TextBox258.Tag = "Big478"
        Me.TextBox258.Text = "258"
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.White
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox257.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.ForeColor = System.Drawing.Color.Navy
        Me.TextBox257.Location = New System.Drawing.Point(472, 466)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(75, 9)
        Me.TextBox257.TabIndex = 1150
        Me.TextBox257.Tag = "Big477"
        Me.TextBox257.Text = "257"
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.White
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.ForeColor = System.Drawing.Color.Navy
        Me.TextBox256.Location = New System.Drawing.Point(472, 405)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(75, 9)
        Me.TextBox256.TabIndex = 1149
        Me.TextBox256.Tag = "Big476"
        Me.TextBox256.Text = "256"
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.Color.White
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox255.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.ForeColor = System.Drawing.Color.Navy
        Me.TextBox255.Location = New System.Drawing.Point(472, 345)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(75, 9)
        Me.TextBox255.TabIndex = 1148
        Me.TextBox255.Tag = "Big475"
        Me.TextBox255.Text = "255"
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.Color.White
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox254.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox254.ForeColor = System.Drawing.Color.Navy
        Me.TextBox254.Location = New System.Drawing.Point(471, 284)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(75, 9)
        Me.TextBox254.TabIndex = 1147
        Me.TextBox254.Tag = "Big474"
        Me.TextBox254.Text = "254"
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.White
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox253.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.ForeColor = System.Drawing.Color.Navy
        Me.TextBox253.Location = New System.Drawing.Point(472, 225)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(75, 9)
        Me.TextBox253.TabIndex = 1146
        Me.TextBox253.Tag = "Big473"
        Me.TextBox253.Text = "253"
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.White
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox252.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.ForeColor = System.Drawing.Color.Navy
        Me.TextBox252.Location = New System.Drawing.Point(472, 165)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(75, 9)
        Me.TextBox252.TabIndex = 1145
        Me.TextBox252.Tag = "Big472"
        Me.TextBox252.Text = "252"
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.White
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox251.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.ForeColor = System.Drawing.Color.Navy
        Me.TextBox251.Location = New System.Drawing.Point(472, 105)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(75, 9)
        Me.TextBox251.TabIndex = 1144
        Me.TextBox251.Tag = "Big470"
        Me.TextBox251.Text = "251"
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.White
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.ForeColor = System.Drawing.Color.Navy
        Me.TextBox250.Location = New System.Drawing.Point(472, 43)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(75, 9)
        Me.TextBox250.TabIndex = 1143
        Me.TextBox250.Tag = "Big471"
        Me.TextBox250.Text = "250"
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.White
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.ForeColor = System.Drawing.Color.Navy
        Me.TextBox249.Location = New System.Drawing.Point(248, 963)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(75, 9)
        Me.TextBox249.TabIndex = 1142
        Me.TextBox249.Tag = "Big469"
        Me.TextBox249.Text = "249"
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.White
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.ForeColor = System.Drawing.Color.Navy
        Me.TextBox248.Location = New System.Drawing.Point(248, 931)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(75, 9)
        Me.TextBox248.TabIndex = 1141
        Me.TextBox248.Tag = "Big468"
        Me.TextBox248.Text = "248"
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.White
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.ForeColor = System.Drawing.Color.Navy
        Me.TextBox247.Location = New System.Drawing.Point(248, 900)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(75, 9)
        Me.TextBox247.TabIndex = 1140
        Me.TextBox247.Tag = "Big467"
        Me.TextBox247.Text = "247"
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.White
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.ForeColor = System.Drawing.Color.Navy
        Me.TextBox246.Location = New System.Drawing.Point(248, 869)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(75, 9)
        Me.TextBox246.TabIndex = 1139
        Me.TextBox246.Tag = "Big466"
        Me.TextBox246.Text = "246"
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.White
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox245.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.ForeColor = System.Drawing.Color.Navy
        Me.TextBox245.Location = New System.Drawing.Point(248, 841)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(75, 9)
        Me.TextBox245.TabIndex = 1138
        Me.TextBox245.Tag = "Big465"
        Me.TextBox245.Text = "245"
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.White
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox244.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox244.ForeColor = System.Drawing.Color.Navy
        Me.TextBox244.Location = New System.Drawing.Point(248, 809)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(75, 9)
        Me.TextBox244.TabIndex = 1137
        Me.TextBox244.Tag = "Big464"
        Me.TextBox244.Text = "244"
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.White
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox243.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox243.ForeColor = System.Drawing.Color.Navy
        Me.TextBox243.Location = New System.Drawing.Point(248, 780)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(75, 9)
        Me.TextBox243.TabIndex = 1136
        Me.TextBox243.Tag = "Big463"
        Me.TextBox243.Text = "243"
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.White
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox242.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox242.ForeColor = System.Drawing.Color.Navy
        Me.TextBox242.Location = New System.Drawing.Point(248, 748)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(75, 9)
        Me.TextBox242.TabIndex = 1135
        Me.TextBox242.Tag = "Big462"
        Me.TextBox242.Text = "242"
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.White
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox241.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox241.ForeColor = System.Drawing.Color.Navy
        Me.TextBox241.Location = New System.Drawing.Point(248, 721)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(75, 9)
        Me.TextBox241.TabIndex = 1134
        Me.TextBox241.Tag = "Big461"
        Me.TextBox241.Text = "241"
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.White
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox240.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox240.ForeColor = System.Drawing.Color.Navy
        Me.TextBox240.Location = New System.Drawing.Point(248, 688)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(75, 9)
        Me.TextBox240.TabIndex = 1133
        Me.TextBox240.Tag = "Big460"
        Me.TextBox240.Text = "240"
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.White
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.ForeColor = System.Drawing.Color.Navy
        Me.TextBox239.Location = New System.Drawing.Point(248, 659)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(75, 9)
        Me.TextBox239.TabIndex = 1132
        Me.TextBox239.Tag = "Big459"
        Me.TextBox239.Text = "239"
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.White
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox238.ForeColor = System.Drawing.Color.Navy
        Me.TextBox238.Location = New System.Drawing.Point(248, 629)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(75, 9)
        Me.TextBox238.TabIndex = 1131
        Me.TextBox238.Tag = "Big458"
        Me.TextBox238.Text = "238"
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.White
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox237.ForeColor = System.Drawing.Color.Navy
        Me.TextBox237.Location = New System.Drawing.Point(248, 598)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(75, 9)
        Me.TextBox237.TabIndex = 1130
        Me.TextBox237.Tag = "Big457"
        Me.TextBox237.Text = "237"
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.White
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox236.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox236.ForeColor = System.Drawing.Color.Navy
        Me.TextBox236.Location = New System.Drawing.Point(248, 569)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(75, 9)
        Me.TextBox236.TabIndex = 1129
        Me.TextBox236.Tag = "Big456"
        Me.TextBox236.Text = "236"
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.White
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox235.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox235.ForeColor = System.Drawing.Color.Navy
        Me.TextBox235.Location = New System.Drawing.Point(248, 538)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(75, 9)
        Me.TextBox235.TabIndex = 1128
        Me.TextBox235.Tag = "Big455"
        Me.TextBox235.Text = "235"
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.White
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox234.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.ForeColor = System.Drawing.Color.Navy
        Me.TextBox234.Location = New System.Drawing.Point(248, 508)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(75, 9)
        Me.TextBox234.TabIndex = 1127
        Me.TextBox234.Tag = "Big454"
        Me.TextBox234.Text = "234"
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.White
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox233.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.ForeColor = System.Drawing.Color.Navy
        Me.TextBox233.Location = New System.Drawing.Point(248, 479)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(75, 9)
        Me.TextBox233.TabIndex = 1126
        Me.TextBox233.Tag = "Big453"
        Me.TextBox233.Text = "233"
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.White
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox232.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox232.ForeColor = System.Drawing.Color.Navy
        Me.TextBox232.Location = New System.Drawing.Point(248, 448)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(75, 9)
        Me.TextBox232.TabIndex = 1125
        Me.TextBox232.Tag = "Big452"
        Me.TextBox232.Text = "232"
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.White
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox231.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox231.ForeColor = System.Drawing.Color.Navy
        Me.TextBox231.Location = New System.Drawing.Point(248, 419)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(75, 9)
        Me.TextBox231.TabIndex = 1124
        Me.TextBox231.Tag = "Big451"
        Me.TextBox231.Text = "231"
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.White
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox230.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230.ForeColor = System.Drawing.Color.Navy
        Me.TextBox230.Location = New System.Drawing.Point(248, 387)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(75, 9)
        Me.TextBox230.TabIndex = 1123
        Me.TextBox230.Tag = "Big450"
        Me.TextBox230.Text = "230"
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.White
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox229.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox229.ForeColor = System.Drawing.Color.Navy
        Me.TextBox229.Location = New System.Drawing.Point(248, 359)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(75, 9)
        Me.TextBox229.TabIndex = 1122
        Me.TextBox229.Tag = "Big449"
        Me.TextBox229.Text = "229"
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.White
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox228.ForeColor = System.Drawing.Color.Navy
        Me.TextBox228.Location = New System.Drawing.Point(248, 327)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(75, 9)
        Me.TextBox228.TabIndex = 1121
        Me.TextBox228.Tag = "Big448"
        Me.TextBox228.Text = "228"
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.White
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox227.ForeColor = System.Drawing.Color.Navy
        Me.TextBox227.Location = New System.Drawing.Point(248, 298)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(75, 9)
        Me.TextBox227.TabIndex = 1120
        Me.TextBox227.Tag = "Big447"
        Me.TextBox227.Text = "227"
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.White
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox226.ForeColor = System.Drawing.Color.Navy
        Me.TextBox226.Location = New System.Drawing.Point(248, 267)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(75, 9)
        Me.TextBox226.TabIndex = 1119
        Me.TextBox226.Tag = "Big446"
        Me.TextBox226.Text = "226"
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.White
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox225.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox225.ForeColor = System.Drawing.Color.Navy
        Me.TextBox225.Location = New System.Drawing.Point(248, 238)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(75, 9)
        Me.TextBox225.TabIndex = 1118
        Me.TextBox225.Tag = "Big445"
        Me.TextBox225.Text = "225"
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.White
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox224.ForeColor = System.Drawing.Color.Navy
        Me.TextBox224.Location = New System.Drawing.Point(248, 207)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(75, 9)
        Me.TextBox224.TabIndex = 1117
        Me.TextBox224.Tag = "Big444"
        Me.TextBox224.Text = "224"
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.White
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox223.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox223.ForeColor = System.Drawing.Color.Navy
        Me.TextBox223.Location = New System.Drawing.Point(248, 177)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(75, 9)
        Me.TextBox223.TabIndex = 1116
        Me.TextBox223.Tag = "Big443"
        Me.TextBox223.Text = "223"
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.White
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox222.ForeColor = System.Drawing.Color.Navy
        Me.TextBox222.Location = New System.Drawing.Point(248, 147)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(75, 9)
        Me.TextBox222.TabIndex = 1115
        Me.TextBox222.Tag = "Big442"
        Me.TextBox222.Text = "222"
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.White
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.ForeColor = System.Drawing.Color.Navy
        Me.TextBox221.Location = New System.Drawing.Point(248, 118)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(75, 9)
        Me.TextBox221.TabIndex = 1114
        Me.TextBox221.Tag = "Big441"
        Me.TextBox221.Text = "221"
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.White
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.ForeColor = System.Drawing.Color.Navy
        Me.TextBox220.Location = New System.Drawing.Point(248, 87)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(75, 9)
        Me.TextBox220.TabIndex = 1113
        Me.TextBox220.Tag = "Big440"
        Me.TextBox220.Text = "220"
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.White
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox219.ForeColor = System.Drawing.Color.Navy
        Me.TextBox219.Location = New System.Drawing.Point(249, 57)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(75, 9)
        Me.TextBox219.TabIndex = 1112
        Me.TextBox219.Tag = "Big439"
        Me.TextBox219.Text = "219"
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.White
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.ForeColor = System.Drawing.Color.Navy
        Me.TextBox218.Location = New System.Drawing.Point(248, 27)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(75, 9)
        Me.TextBox218.TabIndex = 1111
        Me.TextBox218.Tag = "Big438"
        Me.TextBox218.Text = "218"
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(189, 951)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(28, 17)
        Me.TextBox209.TabIndex = 1110
        Me.TextBox209.Tag = "Big377"
        Me.TextBox209.Text = "209"
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.Location = New System.Drawing.Point(189, 936)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(28, 17)
        Me.TextBox208.TabIndex = 1109
        Me.TextBox208.Tag = "Big376"
        Me.TextBox208.Text = "208"
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.White
        Me.TextBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(189, 921)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(28, 17)
        Me.TextBox207.TabIndex = 1108
        Me.TextBox207.Tag = "Big375"
        Me.TextBox207.Text = "207"
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.White
        Me.TextBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(189, 906)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(28, 17)
        Me.TextBox206.TabIndex = 1107
        Me.TextBox206.Tag = "Big374"
        Me.TextBox206.Text = "206"
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(189, 891)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(28, 17)
        Me.TextBox205.TabIndex = 1106
        Me.TextBox205.Tag = "Big373"
        Me.TextBox205.Text = "205"
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(189, 876)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(28, 17)
        Me.TextBox204.TabIndex = 1105
        Me.TextBox204.Tag = "Big372"
        Me.TextBox204.Text = "204"
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.White
        Me.TextBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(189, 861)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(28, 17)
        Me.TextBox203.TabIndex = 1104
        Me.TextBox203.Tag = "Big371"
        Me.TextBox203.Text = "203"
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.White
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(189, 846)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(28, 17)
        Me.TextBox202.TabIndex = 1103
        Me.TextBox202.Tag = "Big370"
        Me.TextBox202.Text = "202"
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(189, 831)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(28, 17)
        Me.TextBox201.TabIndex = 1102
        Me.TextBox201.Tag = "Big369"
        Me.TextBox201.Text = "201"
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(189, 816)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(28, 17)
        Me.TextBox200.TabIndex = 1101
        Me.TextBox200.Tag = "Big368"
        Me.TextBox200.Text = "200"
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.White
        Me.TextBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.Location = New System.Drawing.Point(189, 801)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(28, 17)
        Me.TextBox199.TabIndex = 1100
        Me.TextBox199.Tag = "Big367"
        Me.TextBox199.Text = "199"
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.White
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(189, 786)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(28, 17)
        Me.TextBox198.TabIndex = 1099
        Me.TextBox198.Tag = "Big366"
        Me.TextBox198.Text = "198"
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(189, 771)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(28, 17)
        Me.TextBox197.TabIndex = 1098
        Me.TextBox197.Tag = "Big365"
        Me.TextBox197.Text = "197"
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(189, 756)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(28, 17)
        Me.TextBox196.TabIndex = 1097
        Me.TextBox196.Tag = "Big364"
        Me.TextBox196.Text = "196"
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.White
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(189, 741)
        Me.TextBox195.Name = "TextBox195"
    End Sub
End Class
