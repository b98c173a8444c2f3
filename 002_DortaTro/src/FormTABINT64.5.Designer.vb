Partial Class FormTABINT64
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTABINT64))
        '
        'Lab62
        '
        Me.Lab62.Location = New System.Drawing.Point(163, 1020)
        Me.Lab62.Name = "Lab62"
        Me.Lab62.Size = New System.Drawing.Size(28, 19)
        Me.Lab62.TabIndex = 383
        Me.Lab62.Text = "62"
        Me.Lab62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab61
        '
        Me.Lab61.BackColor = System.Drawing.Color.Yellow
        Me.Lab61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab61.Location = New System.Drawing.Point(163, 978)
        Me.Lab61.Name = "Lab61"
        Me.Lab61.Size = New System.Drawing.Size(28, 19)
        Me.Lab61.TabIndex = 382
        Me.Lab61.Text = "61"
        Me.Lab61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox283
        '
        Me.TextBox283.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox283.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox283.ForeColor = System.Drawing.Color.Navy
        Me.TextBox283.Location = New System.Drawing.Point(382, 1008)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(75, 9)
        Me.TextBox283.TabIndex = 380
        Me.TextBox283.Text = "283"
        '
        'TextBox282
        '
        Me.TextBox282.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox282.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox282.ForeColor = System.Drawing.Color.Navy
        Me.TextBox282.Location = New System.Drawing.Point(194, 1038)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(75, 9)
        Me.TextBox282.TabIndex = 379
        Me.TextBox282.Text = "282"
        '
        'TextBox281
        '
        Me.TextBox281.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox281.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox281.ForeColor = System.Drawing.Color.Navy
        Me.TextBox281.Location = New System.Drawing.Point(193, 993)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(75, 9)
        Me.TextBox281.TabIndex = 378
        Me.TextBox281.Text = "281"
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(379, 1035)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(160, 17)
        Me.TextBox137.TabIndex = 377
        Me.TextBox137.Text = "TextBox137"
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.Location = New System.Drawing.Point(379, 990)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(160, 17)
        Me.TextBox136.TabIndex = 376
        Me.TextBox136.Text = "TextBox136"
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.Location = New System.Drawing.Point(190, 1021)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(160, 17)
        Me.TextBox134.TabIndex = 374
        Me.TextBox134.Text = "TextBox134"
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.Location = New System.Drawing.Point(189, 1003)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(160, 17)
        Me.TextBox133.TabIndex = 372
        Me.TextBox133.Text = "TextBox133"
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.Location = New System.Drawing.Point(190, 978)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(160, 17)
        Me.TextBox132.TabIndex = 373
        Me.TextBox132.Text = "TextBox132"
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(4, 1030)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(160, 17)
        Me.TextBox131.TabIndex = 371
        Me.TextBox131.Text = "TextBox131"
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.Location = New System.Drawing.Point(4, 1013)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(160, 17)
        Me.TextBox130.TabIndex = 370
        Me.TextBox130.Text = "TextBox130"
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.Location = New System.Drawing.Point(4, 986)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(160, 17)
        Me.TextBox129.TabIndex = 369
        Me.TextBox129.Text = "TextBox129"
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(4, 970)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(160, 17)
        Me.TextBox128.TabIndex = 368
        Me.TextBox128.Text = "TextBox128"
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.Location = New System.Drawing.Point(190, 1048)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(160, 17)
        Me.TextBox135.TabIndex = 375
        Me.TextBox135.Text = "TextBox135"
        '
        'TextBox284
        '
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox284.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox284.ForeColor = System.Drawing.Color.Navy
        Me.TextBox284.Location = New System.Drawing.Point(382, 1052)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(75, 9)
        Me.TextBox284.TabIndex = 381
        Me.TextBox284.Text = "284"
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox288.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox288.Location = New System.Drawing.Point(656, 77)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(132, 14)
        Me.TextBox288.TabIndex = 386
        Me.TextBox288.Text = "TextBox288"
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(758, 133)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 538
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.Location = New System.Drawing.Point(754, 97)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintIcon.TabIndex = 537
        Me.PictPrintIcon.TabStop = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Khaki
        Me.Label22.Location = New System.Drawing.Point(698, 126)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 231)
        Me.Label22.TabIndex = 539
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Khaki
        Me.Label23.Location = New System.Drawing.Point(698, 612)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 231)
        Me.Label23.TabIndex = 539
        '
        'LabRGC
        '
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGC.ForeColor = System.Drawing.Color.Green
        Me.LabRGC.Location = New System.Drawing.Point(754, 161)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(34, 14)
        Me.LabRGC.TabIndex = 896
        Me.LabRGC.Text = "RGC"
        Me.LabRGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormTABINT64
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Goldenrod
        Me.ClientSize = New System.Drawing.Size(792, 1065)
        Me.Controls.Add(Me.LabRGC)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.TextBox288)
        Me.Controls.Add(Me.Lab66)
        Me.Controls.Add(Me.Lab65)
        Me.Controls.Add(Me.Lab62)
        Me.Controls.Add(Me.Lab61)
        Me.Controls.Add(Me.TextBox283)
        Me.Controls.Add(Me.TextBox282)
        Me.Controls.Add(Me.TextBox281)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox133)
        Me.Controls.Add(Me.TextBox132)
        Me.Controls.Add(Me.TextBox131)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.TextBox284)
        Me.Controls.Add(Me.TextBox287)
        Me.Controls.Add(Me.TextBox286)
        Me.Controls.Add(Me.TextBox285)
        Me.Controls.Add(Me.Lab67)
        Me.Controls.Add(Me.Lab64)
        Me.Controls.Add(Me.Lab63)
        Me.Controls.Add(Me.Lab60)
        Me.Controls.Add(Me.Lab59)
        Me.Controls.Add(Me.Lab58)
        Me.Controls.Add(Me.Lab57)
        Me.Controls.Add(Me.Lab56)
        Me.Controls.Add(Me.Lab55)
        Me.Controls.Add(Me.Lab54)
        Me.Controls.Add(Me.Lab53)
        Me.Controls.Add(Me.Lab52)
        Me.Controls.Add(Me.Lab51)
        Me.Controls.Add(Me.Lab50)
        Me.Controls.Add(Me.Lab49)
        Me.Controls.Add(Me.Lab48)
        Me.Controls.Add(Me.Lab47)
        Me.Controls.Add(Me.Lab46)
        Me.Controls.Add(Me.Lab45)
        Me.Controls.Add(Me.Lab44)
        Me.Controls.Add(Me.Lab43)
        Me.Controls.Add(Me.Lab42)
        Me.Controls.Add(Me.Lab41)
        Me.Controls.Add(Me.Lab40)
        Me.Controls.Add(Me.Lab39)
        Me.Controls.Add(Me.Lab38)
        Me.Controls.Add(Me.Lab37)
        Me.Controls.Add(Me.Lab36)
        Me.Controls.Add(Me.Lab35)
        Me.Controls.Add(Me.Lab34)
        Me.Controls.Add(Me.Lab33)
        Me.Controls.Add(Me.Lab32)
        Me.Controls.Add(Me.Lab31)
        Me.Controls.Add(Me.Lab30)
        Me.Controls.Add(Me.Lab29)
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
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox280)
        Me.Controls.Add(Me.TextBox279)
        Me.Controls.Add(Me.TextBox278)
        Me.Controls.Add(Me.TextBox277)
        Me.Controls.Add(Me.TextBox276)
        Me.Controls.Add(Me.TextBox275)
        Me.Controls.Add(Me.TextBox274)
        Me.Controls.Add(Me.TextBox273)
        Me.Controls.Add(Me.TextBox272)
        Me.Controls.Add(Me.TextBox271)
        Me.Controls.Add(Me.TextBox270)
        Me.Controls.Add(Me.TextBox269)
        Me.Controls.Add(Me.TextBox268)
        Me.Controls.Add(Me.TextBox267)
        Me.Controls.Add(Me.TextBox266)
        Me.Controls.Add(Me.TextBox265)
        Me.Controls.Add(Me.TextBox264)
        Me.Controls.Add(Me.TextBox263)
        Me.Controls.Add(Me.TextBox262)
        Me.Controls.Add(Me.TextBox261)
        Me.Controls.Add(Me.TextBox260)
        Me.Controls.Add(Me.TextBox259)
        Me.Controls.Add(Me.TextBox258)
        Me.Controls.Add(Me.TextBox257)
        Me.Controls.Add(Me.TextBox256)
        Me.Controls.Add(Me.TextBox255)
        Me.Controls.Add(Me.TextBox254)
        Me.Controls.Add(Me.TextBox253)
        Me.Controls.Add(Me.TextBox252)
        Me.Controls.Add(Me.TextBox251)
        Me.Controls.Add(Me.TextBox250)
        Me.Controls.Add(Me.TextBox249)
        Me.Controls.Add(Me.TextBox248)
        Me.Controls.Add(Me.TextBox247)
        Me.Controls.Add(Me.TextBox246)
        Me.Controls.Add(Me.TextBox245)
        Me.Controls.Add(Me.TextBox244)
        Me.Controls.Add(Me.TextBox243)
        Me.Controls.Add(Me.TextBox242)
        Me.Controls.Add(Me.TextBox241)
        Me.Controls.Add(Me.TextBox240)
        Me.Controls.Add(Me.TextBox239)
        Me.Controls.Add(Me.TextBox238)
        Me.Controls.Add(Me.TextBox237)
        Me.Controls.Add(Me.TextBox236)
        Me.Controls.Add(Me.TextBox235)
        Me.Controls.Add(Me.TextBox234)
        Me.Controls.Add(Me.TextBox233)
        Me.Controls.Add(Me.TextBox232)
        Me.Controls.Add(Me.TextBox231)
        Me.Controls.Add(Me.TextBox230)
        Me.Controls.Add(Me.TextBox229)
        Me.Controls.Add(Me.TextBox228)
        Me.Controls.Add(Me.TextBox227)
        Me.Controls.Add(Me.TextBox226)
        Me.Controls.Add(Me.TextBox225)
        Me.Controls.Add(Me.TextBox224)
        Me.Controls.Add(Me.TextBox223)
        Me.Controls.Add(Me.TextBox222)
        Me.Controls.Add(Me.TextBox221)
        Me.Controls.Add(Me.TextBox220)
        Me.Controls.Add(Me.TextBox219)
        Me.Controls.Add(Me.TextBox218)
        Me.Controls.Add(Me.TextBox217)
        Me.Controls.Add(Me.TextBox216)
        Me.Controls.Add(Me.TextBox215)
        Me.Controls.Add(Me.TextBox214)
        Me.Controls.Add(Me.TextBox213)
        Me.Controls.Add(Me.TextBox212)
        Me.Controls.Add(Me.TextBox211)
        Me.Controls.Add(Me.TextBox210)
        Me.Controls.Add(Me.TextBox209)
        Me.Controls.Add(Me.TextBox208)
        Me.Controls.Add(Me.TextBox207)
        Me.Controls.Add(Me.TextBox206)
        Me.Controls.Add(Me.TextBox205)
        Me.Controls.Add(Me.TextBox204)
        Me.Controls.Add(Me.TextBox203)
        Me.Controls.Add(Me.TextBox202)
        Me.Controls.Add(Me.TextBox201)
        Me.Controls.Add(Me.TextBox200)
        Me.Controls.Add(Me.TextBox199)
        Me.Controls.Add(Me.TextBox198)
        Me.Controls.Add(Me.TextBox197)
        Me.Controls.Add(Me.TextBox196)
        Me.Controls.Add(Me.TextBox195)
        Me.Controls.Add(Me.TextBox194)
        Me.Controls.Add(Me.TextBox193)
        Me.Controls.Add(Me.TextBox192)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.TextBox190)
        Me.Controls.Add(Me.TextBox189)
        Me.Controls.Add(Me.TextBox188)
        Me.Controls.Add(Me.TextBox187)
        Me.Controls.Add(Me.TextBox186)
        Me.Controls.Add(Me.TextBox185)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.TextBox183)
        Me.Controls.Add(Me.TextBox182)
        Me.Controls.Add(Me.TextBox181)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.TextBox178)
        Me.Controls.Add(Me.TextBox177)
        Me.Controls.Add(Me.TextBox176)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.TextBox153)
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
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox126)
        Me.Controls.Add(Me.TextBox125)
        Me.Controls.Add(Me.TextBox124)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox120)
        Me.Controls.Add(Me.TextBox119)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.TextBox114)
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
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox65)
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
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.KeyPreview = True
        Me.Name = "FormTABINT64"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "FormTABINT64"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
