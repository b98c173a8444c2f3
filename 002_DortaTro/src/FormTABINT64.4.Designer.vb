Partial Class FormTABINT64
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TextBox274.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox274.ForeColor = System.Drawing.Color.Navy
        Me.TextBox274.Location = New System.Drawing.Point(647, 131)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(75, 9)
        Me.TextBox274.TabIndex = 272
        Me.TextBox274.Text = "274"
        '
        'TextBox275
        '
        Me.TextBox275.BackColor = System.Drawing.Color.White
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox275.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox275.ForeColor = System.Drawing.Color.Navy
        Me.TextBox275.Location = New System.Drawing.Point(647, 372)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New System.Drawing.Size(75, 9)
        Me.TextBox275.TabIndex = 273
        Me.TextBox275.Text = "275"
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.Color.White
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox276.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox276.ForeColor = System.Drawing.Color.Navy
        Me.TextBox276.Location = New System.Drawing.Point(647, 613)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New System.Drawing.Size(75, 9)
        Me.TextBox276.TabIndex = 274
        Me.TextBox276.Text = "276"
        '
        'TextBox277
        '
        Me.TextBox277.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox277.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox277.ForeColor = System.Drawing.Color.Navy
        Me.TextBox277.Location = New System.Drawing.Point(647, 854)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(75, 9)
        Me.TextBox277.TabIndex = 275
        Me.TextBox277.Text = "277"
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.Color.White
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox278.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox278.ForeColor = System.Drawing.Color.Navy
        Me.TextBox278.Location = New System.Drawing.Point(713, 251)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(75, 9)
        Me.TextBox278.TabIndex = 276
        Me.TextBox278.Text = "278"
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.Color.White
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox279.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox279.ForeColor = System.Drawing.Color.Navy
        Me.TextBox279.Location = New System.Drawing.Point(713, 734)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(75, 9)
        Me.TextBox279.TabIndex = 277
        Me.TextBox279.Text = "279"
        '
        'TextBox280
        '
        Me.TextBox280.BackColor = System.Drawing.Color.White
        Me.TextBox280.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox280.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox280.ForeColor = System.Drawing.Color.Navy
        Me.TextBox280.Location = New System.Drawing.Point(713, 497)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(75, 9)
        Me.TextBox280.TabIndex = 278
        Me.TextBox280.Text = "280"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(545, 928)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 283
        Me.Label1.Text = "1-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(545, 947)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 283
        Me.Label2.Text = "2-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(545, 964)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 283
        Me.Label3.Text = "3-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(545, 979)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 283
        Me.Label4.Text = "3-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(545, 996)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 13)
        Me.Label5.TabIndex = 283
        Me.Label5.Text = "5-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(545, 1013)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 283
        Me.Label6.Text = "5-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(545, 1030)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 283
        Me.Label7.Text = "7-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(545, 1047)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 283
        Me.Label8.Text = "7-"
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.Yellow
        Me.Lab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1.Location = New System.Drawing.Point(216, 4)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(28, 19)
        Me.Lab1.TabIndex = 284
        Me.Lab1.Text = "1"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab2
        '
        Me.Lab2.BackColor = System.Drawing.Color.Yellow
        Me.Lab2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2.Location = New System.Drawing.Point(216, 34)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(28, 19)
        Me.Lab2.TabIndex = 285
        Me.Lab2.Text = "2"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3
        '
        Me.Lab3.BackColor = System.Drawing.Color.Yellow
        Me.Lab3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3.Location = New System.Drawing.Point(216, 68)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(28, 19)
        Me.Lab3.TabIndex = 286
        Me.Lab3.Text = "3"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab4
        '
        Me.Lab4.BackColor = System.Drawing.Color.Yellow
        Me.Lab4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab4.Location = New System.Drawing.Point(216, 98)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(28, 19)
        Me.Lab4.TabIndex = 287
        Me.Lab4.Text = "4"
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab5
        '
        Me.Lab5.BackColor = System.Drawing.Color.Yellow
        Me.Lab5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab5.Location = New System.Drawing.Point(216, 126)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(28, 19)
        Me.Lab5.TabIndex = 288
        Me.Lab5.Text = "5"
        Me.Lab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab6
        '
        Me.Lab6.BackColor = System.Drawing.Color.Yellow
        Me.Lab6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab6.Location = New System.Drawing.Point(216, 158)
        Me.Lab6.Name = "Lab6"
        Me.Lab6.Size = New System.Drawing.Size(28, 19)
        Me.Lab6.TabIndex = 289
        Me.Lab6.Text = "6"
        Me.Lab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab7
        '
        Me.Lab7.BackColor = System.Drawing.Color.Yellow
        Me.Lab7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab7.Location = New System.Drawing.Point(216, 186)
        Me.Lab7.Name = "Lab7"
        Me.Lab7.Size = New System.Drawing.Size(28, 19)
        Me.Lab7.TabIndex = 290
        Me.Lab7.Text = "7"
        Me.Lab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab8
        '
        Me.Lab8.BackColor = System.Drawing.Color.Yellow
        Me.Lab8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab8.Location = New System.Drawing.Point(216, 218)
        Me.Lab8.Name = "Lab8"
        Me.Lab8.Size = New System.Drawing.Size(28, 19)
        Me.Lab8.TabIndex = 291
        Me.Lab8.Text = "8"
        Me.Lab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab9
        '
        Me.Lab9.BackColor = System.Drawing.Color.Yellow
        Me.Lab9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab9.Location = New System.Drawing.Point(216, 246)
        Me.Lab9.Name = "Lab9"
        Me.Lab9.Size = New System.Drawing.Size(28, 19)
        Me.Lab9.TabIndex = 292
        Me.Lab9.Text = "9"
        Me.Lab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab10
        '
        Me.Lab10.BackColor = System.Drawing.Color.Yellow
        Me.Lab10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab10.Location = New System.Drawing.Point(216, 278)
        Me.Lab10.Name = "Lab10"
        Me.Lab10.Size = New System.Drawing.Size(28, 19)
        Me.Lab10.TabIndex = 293
        Me.Lab10.Text = "10"
        Me.Lab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab11
        '
        Me.Lab11.BackColor = System.Drawing.Color.Yellow
        Me.Lab11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab11.Location = New System.Drawing.Point(216, 306)
        Me.Lab11.Name = "Lab11"
        Me.Lab11.Size = New System.Drawing.Size(28, 19)
        Me.Lab11.TabIndex = 294
        Me.Lab11.Text = "11"
        Me.Lab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab12
        '
        Me.Lab12.BackColor = System.Drawing.Color.Yellow
        Me.Lab12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab12.Location = New System.Drawing.Point(216, 338)
        Me.Lab12.Name = "Lab12"
        Me.Lab12.Size = New System.Drawing.Size(28, 19)
        Me.Lab12.TabIndex = 295
        Me.Lab12.Text = "12"
        Me.Lab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab13
        '
        Me.Lab13.BackColor = System.Drawing.Color.Yellow
        Me.Lab13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab13.Location = New System.Drawing.Point(216, 366)
        Me.Lab13.Name = "Lab13"
        Me.Lab13.Size = New System.Drawing.Size(28, 19)
        Me.Lab13.TabIndex = 296
        Me.Lab13.Text = "13"
        Me.Lab13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab14
        '
        Me.Lab14.BackColor = System.Drawing.Color.Yellow
        Me.Lab14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab14.Location = New System.Drawing.Point(216, 398)
        Me.Lab14.Name = "Lab14"
        Me.Lab14.Size = New System.Drawing.Size(28, 19)
        Me.Lab14.TabIndex = 297
        Me.Lab14.Text = "14"
        Me.Lab14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab15
        '
        Me.Lab15.BackColor = System.Drawing.Color.Yellow
        Me.Lab15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab15.Location = New System.Drawing.Point(216, 427)
        Me.Lab15.Name = "Lab15"
        Me.Lab15.Size = New System.Drawing.Size(28, 19)
        Me.Lab15.TabIndex = 298
        Me.Lab15.Text = "15"
        Me.Lab15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab16
        '
        Me.Lab16.BackColor = System.Drawing.Color.Yellow
        Me.Lab16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab16.Location = New System.Drawing.Point(216, 459)
        Me.Lab16.Name = "Lab16"
        Me.Lab16.Size = New System.Drawing.Size(28, 19)
        Me.Lab16.TabIndex = 299
        Me.Lab16.Text = "16"
        Me.Lab16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab17
        '
        Me.Lab17.BackColor = System.Drawing.Color.Yellow
        Me.Lab17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab17.Location = New System.Drawing.Point(216, 487)
        Me.Lab17.Name = "Lab17"
        Me.Lab17.Size = New System.Drawing.Size(28, 19)
        Me.Lab17.TabIndex = 300
        Me.Lab17.Text = "17"
        Me.Lab17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab18
        '
        Me.Lab18.BackColor = System.Drawing.Color.Yellow
        Me.Lab18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab18.Location = New System.Drawing.Point(216, 519)
        Me.Lab18.Name = "Lab18"
        Me.Lab18.Size = New System.Drawing.Size(28, 19)
        Me.Lab18.TabIndex = 301
        Me.Lab18.Text = "18"
        Me.Lab18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab19
        '
        Me.Lab19.BackColor = System.Drawing.Color.Yellow
        Me.Lab19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab19.Location = New System.Drawing.Point(216, 547)
        Me.Lab19.Name = "Lab19"
        Me.Lab19.Size = New System.Drawing.Size(28, 19)
        Me.Lab19.TabIndex = 302
        Me.Lab19.Text = "19"
        Me.Lab19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab20
        '
        Me.Lab20.BackColor = System.Drawing.Color.Yellow
        Me.Lab20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab20.Location = New System.Drawing.Point(216, 579)
        Me.Lab20.Name = "Lab20"
        Me.Lab20.Size = New System.Drawing.Size(28, 19)
        Me.Lab20.TabIndex = 303
        Me.Lab20.Text = "20"
        Me.Lab20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab21
        '
        Me.Lab21.BackColor = System.Drawing.Color.Yellow
        Me.Lab21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab21.Location = New System.Drawing.Point(216, 606)
        Me.Lab21.Name = "Lab21"
        Me.Lab21.Size = New System.Drawing.Size(28, 19)
        Me.Lab21.TabIndex = 304
        Me.Lab21.Text = "21"
        Me.Lab21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab22
        '
        Me.Lab22.BackColor = System.Drawing.Color.Yellow
        Me.Lab22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab22.Location = New System.Drawing.Point(216, 639)
        Me.Lab22.Name = "Lab22"
        Me.Lab22.Size = New System.Drawing.Size(28, 19)
        Me.Lab22.TabIndex = 305
        Me.Lab22.Text = "22"
        Me.Lab22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab23
        '
        Me.Lab23.BackColor = System.Drawing.Color.Yellow
        Me.Lab23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab23.Location = New System.Drawing.Point(216, 667)
        Me.Lab23.Name = "Lab23"
        Me.Lab23.Size = New System.Drawing.Size(28, 19)
        Me.Lab23.TabIndex = 306
        Me.Lab23.Text = "23"
        Me.Lab23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab24
        '
        Me.Lab24.BackColor = System.Drawing.Color.Yellow
        Me.Lab24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab24.Location = New System.Drawing.Point(216, 699)
        Me.Lab24.Name = "Lab24"
        Me.Lab24.Size = New System.Drawing.Size(28, 19)
        Me.Lab24.TabIndex = 307
        Me.Lab24.Text = "24"
        Me.Lab24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab25
        '
        Me.Lab25.BackColor = System.Drawing.Color.Yellow
        Me.Lab25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab25.Location = New System.Drawing.Point(216, 727)
        Me.Lab25.Name = "Lab25"
        Me.Lab25.Size = New System.Drawing.Size(28, 19)
        Me.Lab25.TabIndex = 308
        Me.Lab25.Text = "25"
        Me.Lab25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab26
        '
        Me.Lab26.BackColor = System.Drawing.Color.Yellow
        Me.Lab26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab26.Location = New System.Drawing.Point(216, 759)
        Me.Lab26.Name = "Lab26"
        Me.Lab26.Size = New System.Drawing.Size(28, 19)
        Me.Lab26.TabIndex = 309
        Me.Lab26.Text = "26"
        Me.Lab26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab27
        '
        Me.Lab27.BackColor = System.Drawing.Color.Yellow
        Me.Lab27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab27.Location = New System.Drawing.Point(216, 787)
        Me.Lab27.Name = "Lab27"
        Me.Lab27.Size = New System.Drawing.Size(28, 19)
        Me.Lab27.TabIndex = 310
        Me.Lab27.Text = "27"
        Me.Lab27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab28
        '
        Me.Lab28.BackColor = System.Drawing.Color.Yellow
        Me.Lab28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab28.Location = New System.Drawing.Point(216, 819)
        Me.Lab28.Name = "Lab28"
        Me.Lab28.Size = New System.Drawing.Size(28, 19)
        Me.Lab28.TabIndex = 311
        Me.Lab28.Text = "28"
        Me.Lab28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab29
        '
        Me.Lab29.BackColor = System.Drawing.Color.Yellow
        Me.Lab29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab29.Location = New System.Drawing.Point(216, 847)
        Me.Lab29.Name = "Lab29"
        Me.Lab29.Size = New System.Drawing.Size(28, 19)
        Me.Lab29.TabIndex = 312
        Me.Lab29.Text = "29"
        Me.Lab29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab30
        '
        Me.Lab30.BackColor = System.Drawing.Color.Yellow
        Me.Lab30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab30.Location = New System.Drawing.Point(216, 879)
        Me.Lab30.Name = "Lab30"
        Me.Lab30.Size = New System.Drawing.Size(28, 19)
        Me.Lab30.TabIndex = 313
        Me.Lab30.Text = "30"
        Me.Lab30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab31
        '
        Me.Lab31.BackColor = System.Drawing.Color.Yellow
        Me.Lab31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab31.Location = New System.Drawing.Point(216, 909)
        Me.Lab31.Name = "Lab31"
        Me.Lab31.Size = New System.Drawing.Size(28, 19)
        Me.Lab31.TabIndex = 314
        Me.Lab31.Text = "31"
        Me.Lab31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab32
        '
        Me.Lab32.BackColor = System.Drawing.Color.Yellow
        Me.Lab32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab32.Location = New System.Drawing.Point(216, 940)
        Me.Lab32.Name = "Lab32"
        Me.Lab32.Size = New System.Drawing.Size(28, 19)
        Me.Lab32.TabIndex = 315
        Me.Lab32.Text = "32"
        Me.Lab32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab33
        '
        Me.Lab33.BackColor = System.Drawing.Color.Yellow
        Me.Lab33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab33.Location = New System.Drawing.Point(336, 20)
        Me.Lab33.Name = "Lab33"
        Me.Lab33.Size = New System.Drawing.Size(28, 19)
        Me.Lab33.TabIndex = 316
        Me.Lab33.Text = "33"
        Me.Lab33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab34
        '
        Me.Lab34.BackColor = System.Drawing.Color.Yellow
        Me.Lab34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab34.Location = New System.Drawing.Point(336, 81)
        Me.Lab34.Name = "Lab34"
        Me.Lab34.Size = New System.Drawing.Size(28, 19)
        Me.Lab34.TabIndex = 317
        Me.Lab34.Text = "34"
        Me.Lab34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab35
        '
        Me.Lab35.BackColor = System.Drawing.Color.Yellow
        Me.Lab35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab35.Location = New System.Drawing.Point(336, 140)
        Me.Lab35.Name = "Lab35"
        Me.Lab35.Size = New System.Drawing.Size(28, 19)
        Me.Lab35.TabIndex = 318
        Me.Lab35.Text = "35"
        Me.Lab35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab36
        '
        Me.Lab36.BackColor = System.Drawing.Color.Yellow
        Me.Lab36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab36.Location = New System.Drawing.Point(336, 201)
        Me.Lab36.Name = "Lab36"
        Me.Lab36.Size = New System.Drawing.Size(28, 19)
        Me.Lab36.TabIndex = 319
        Me.Lab36.Text = "36"
        Me.Lab36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab37
        '
        Me.Lab37.BackColor = System.Drawing.Color.Yellow
        Me.Lab37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab37.Location = New System.Drawing.Point(336, 261)
        Me.Lab37.Name = "Lab37"
        Me.Lab37.Size = New System.Drawing.Size(28, 19)
        Me.Lab37.TabIndex = 320
        Me.Lab37.Text = "37"
        Me.Lab37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab38
        '
        Me.Lab38.BackColor = System.Drawing.Color.Yellow
        Me.Lab38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab38.Location = New System.Drawing.Point(336, 321)
        Me.Lab38.Name = "Lab38"
        Me.Lab38.Size = New System.Drawing.Size(28, 19)
        Me.Lab38.TabIndex = 321
        Me.Lab38.Text = "38"
        Me.Lab38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab39
        '
        Me.Lab39.BackColor = System.Drawing.Color.Yellow
        Me.Lab39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab39.Location = New System.Drawing.Point(336, 381)
        Me.Lab39.Name = "Lab39"
        Me.Lab39.Size = New System.Drawing.Size(28, 19)
        Me.Lab39.TabIndex = 322
        Me.Lab39.Text = "39"
        Me.Lab39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab40
        '
        Me.Lab40.BackColor = System.Drawing.Color.Yellow
        Me.Lab40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab40.Location = New System.Drawing.Point(336, 442)
        Me.Lab40.Name = "Lab40"
        Me.Lab40.Size = New System.Drawing.Size(28, 19)
        Me.Lab40.TabIndex = 323
        Me.Lab40.Text = "40"
        Me.Lab40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab41
        '
        Me.Lab41.BackColor = System.Drawing.Color.Yellow
        Me.Lab41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab41.Location = New System.Drawing.Point(336, 502)
        Me.Lab41.Name = "Lab41"
        Me.Lab41.Size = New System.Drawing.Size(28, 19)
        Me.Lab41.TabIndex = 324
        Me.Lab41.Text = "41"
        Me.Lab41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab42
        '
        Me.Lab42.BackColor = System.Drawing.Color.Yellow
        Me.Lab42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab42.Location = New System.Drawing.Point(336, 563)
        Me.Lab42.Name = "Lab42"
        Me.Lab42.Size = New System.Drawing.Size(28, 19)
        Me.Lab42.TabIndex = 325
        Me.Lab42.Text = "42"
        Me.Lab42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab43
        '
        Me.Lab43.BackColor = System.Drawing.Color.Yellow
        Me.Lab43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab43.Location = New System.Drawing.Point(336, 623)
        Me.Lab43.Name = "Lab43"
        Me.Lab43.Size = New System.Drawing.Size(28, 19)
        Me.Lab43.TabIndex = 326
        Me.Lab43.Text = "43"
        Me.Lab43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab44
        '
        Me.Lab44.BackColor = System.Drawing.Color.Yellow
        Me.Lab44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab44.Location = New System.Drawing.Point(336, 682)
        Me.Lab44.Name = "Lab44"
        Me.Lab44.Size = New System.Drawing.Size(28, 19)
        Me.Lab44.TabIndex = 327
        Me.Lab44.Text = "44"
        Me.Lab44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab45
        '
        Me.Lab45.BackColor = System.Drawing.Color.Yellow
        Me.Lab45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab45.Location = New System.Drawing.Point(336, 743)
        Me.Lab45.Name = "Lab45"
        Me.Lab45.Size = New System.Drawing.Size(28, 19)
        Me.Lab45.TabIndex = 328
        Me.Lab45.Text = "45"
        Me.Lab45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab46
        '
        Me.Lab46.BackColor = System.Drawing.Color.Yellow
        Me.Lab46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab46.Location = New System.Drawing.Point(336, 802)
        Me.Lab46.Name = "Lab46"
        Me.Lab46.Size = New System.Drawing.Size(28, 19)
        Me.Lab46.TabIndex = 329
        Me.Lab46.Text = "46"
        Me.Lab46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab47
        '
        Me.Lab47.BackColor = System.Drawing.Color.Yellow
        Me.Lab47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab47.Location = New System.Drawing.Point(336, 862)
        Me.Lab47.Name = "Lab47"
        Me.Lab47.Size = New System.Drawing.Size(28, 19)
        Me.Lab47.TabIndex = 330
        Me.Lab47.Text = "47"
        Me.Lab47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab48
        '
        Me.Lab48.BackColor = System.Drawing.Color.Yellow
        Me.Lab48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab48.Location = New System.Drawing.Point(336, 923)
        Me.Lab48.Name = "Lab48"
        Me.Lab48.Size = New System.Drawing.Size(28, 19)
        Me.Lab48.TabIndex = 331
        Me.Lab48.Text = "48"
        Me.Lab48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab49
        '
        Me.Lab49.BackColor = System.Drawing.Color.Yellow
        Me.Lab49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab49.Location = New System.Drawing.Point(441, 52)
        Me.Lab49.Name = "Lab49"
        Me.Lab49.Size = New System.Drawing.Size(28, 19)
        Me.Lab49.TabIndex = 332
        Me.Lab49.Text = "49"
        Me.Lab49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab50
        '
        Me.Lab50.BackColor = System.Drawing.Color.Yellow
        Me.Lab50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab50.Location = New System.Drawing.Point(441, 172)
        Me.Lab50.Name = "Lab50"
        Me.Lab50.Size = New System.Drawing.Size(28, 19)
        Me.Lab50.TabIndex = 333
        Me.Lab50.Text = "50"
        Me.Lab50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab51
        '
        Me.Lab51.BackColor = System.Drawing.Color.Yellow
        Me.Lab51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab51.Location = New System.Drawing.Point(441, 292)
        Me.Lab51.Name = "Lab51"
        Me.Lab51.Size = New System.Drawing.Size(28, 19)
        Me.Lab51.TabIndex = 334
        Me.Lab51.Text = "51"
        Me.Lab51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab52
        '
        Me.Lab52.BackColor = System.Drawing.Color.Yellow
        Me.Lab52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab52.Location = New System.Drawing.Point(441, 412)
        Me.Lab52.Name = "Lab52"
        Me.Lab52.Size = New System.Drawing.Size(28, 19)
        Me.Lab52.TabIndex = 335
        Me.Lab52.Text = "52"
        Me.Lab52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab53
        '
        Me.Lab53.BackColor = System.Drawing.Color.Yellow
        Me.Lab53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab53.Location = New System.Drawing.Point(441, 533)
        Me.Lab53.Name = "Lab53"
        Me.Lab53.Size = New System.Drawing.Size(28, 19)
        Me.Lab53.TabIndex = 336
        Me.Lab53.Text = "53"
        Me.Lab53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab54
        '
        Me.Lab54.BackColor = System.Drawing.Color.Yellow
        Me.Lab54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab54.Location = New System.Drawing.Point(441, 652)
        Me.Lab54.Name = "Lab54"
        Me.Lab54.Size = New System.Drawing.Size(28, 19)
        Me.Lab54.TabIndex = 337
        Me.Lab54.Text = "54"
        Me.Lab54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab55
        '
        Me.Lab55.BackColor = System.Drawing.Color.Yellow
        Me.Lab55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab55.Location = New System.Drawing.Point(441, 774)
        Me.Lab55.Name = "Lab55"
        Me.Lab55.Size = New System.Drawing.Size(28, 19)
        Me.Lab55.TabIndex = 338
        Me.Lab55.Text = "55"
        Me.Lab55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab56
        '
        Me.Lab56.BackColor = System.Drawing.Color.Yellow
        Me.Lab56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab56.Location = New System.Drawing.Point(441, 891)
        Me.Lab56.Name = "Lab56"
        Me.Lab56.Size = New System.Drawing.Size(28, 19)
        Me.Lab56.TabIndex = 339
        Me.Lab56.Text = "56"
        Me.Lab56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab57
        '
        Me.Lab57.BackColor = System.Drawing.Color.Yellow
        Me.Lab57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab57.Location = New System.Drawing.Point(513, 112)
        Me.Lab57.Name = "Lab57"
        Me.Lab57.Size = New System.Drawing.Size(28, 19)
        Me.Lab57.TabIndex = 340
        Me.Lab57.Text = "57"
        Me.Lab57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab58
        '
        Me.Lab58.BackColor = System.Drawing.Color.Yellow
        Me.Lab58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab58.Location = New System.Drawing.Point(513, 353)
        Me.Lab58.Name = "Lab58"
        Me.Lab58.Size = New System.Drawing.Size(28, 19)
        Me.Lab58.TabIndex = 341
        Me.Lab58.Text = "58"
        Me.Lab58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab59
        '
        Me.Lab59.BackColor = System.Drawing.Color.Yellow
        Me.Lab59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab59.Location = New System.Drawing.Point(513, 593)
        Me.Lab59.Name = "Lab59"
        Me.Lab59.Size = New System.Drawing.Size(28, 19)
        Me.Lab59.TabIndex = 342
        Me.Lab59.Text = "59"
        Me.Lab59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab60
        '
        Me.Lab60.BackColor = System.Drawing.Color.Yellow
        Me.Lab60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab60.Location = New System.Drawing.Point(513, 835)
        Me.Lab60.Name = "Lab60"
        Me.Lab60.Size = New System.Drawing.Size(28, 19)
        Me.Lab60.TabIndex = 343
        Me.Lab60.Text = "60"
        Me.Lab60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab63
        '
        Me.Lab63.BackColor = System.Drawing.Color.Yellow
        Me.Lab63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab63.Location = New System.Drawing.Point(579, 232)
        Me.Lab63.Name = "Lab63"
        Me.Lab63.Size = New System.Drawing.Size(28, 19)
        Me.Lab63.TabIndex = 346
        Me.Lab63.Text = "63"
        Me.Lab63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab64
        '
        Me.Lab64.BackColor = System.Drawing.Color.Yellow
        Me.Lab64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab64.Location = New System.Drawing.Point(579, 715)
        Me.Lab64.Name = "Lab64"
        Me.Lab64.Size = New System.Drawing.Size(28, 19)
        Me.Lab64.TabIndex = 347
        Me.Lab64.Text = "64"
        Me.Lab64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab67
        '
        Me.Lab67.BackColor = System.Drawing.Color.Yellow
        Me.Lab67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab67.Location = New System.Drawing.Point(495, 477)
        Me.Lab67.Name = "Lab67"
        Me.Lab67.Size = New System.Drawing.Size(28, 19)
        Me.Lab67.TabIndex = 350
        Me.Lab67.Text = "67"
        Me.Lab67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox285.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.Location = New System.Drawing.Point(432, 1)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(356, 14)
        Me.TextBox285.TabIndex = 351
        Me.TextBox285.Text = "TextBox285"
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox286.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox286.Location = New System.Drawing.Point(551, 21)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(237, 14)
        Me.TextBox286.TabIndex = 352
        Me.TextBox286.Text = "TextBox286"
        Me.TextBox286.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox287.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.Location = New System.Drawing.Point(656, 44)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(129, 25)
        Me.TextBox287.TabIndex = 353
        Me.TextBox287.Text = "TEXT287"
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Khaki
        Me.Label9.Location = New System.Drawing.Point(521, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 37)
        Me.Label9.TabIndex = 355
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Khaki
        Me.Label10.Location = New System.Drawing.Point(520, 167)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 37)
        Me.Label10.TabIndex = 356
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.Location = New System.Drawing.Point(520, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 37)
        Me.Label11.TabIndex = 357
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Khaki
        Me.Label12.Location = New System.Drawing.Point(521, 409)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 37)
        Me.Label12.TabIndex = 358
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Khaki
        Me.Label13.Location = New System.Drawing.Point(521, 529)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 37)
        Me.Label13.TabIndex = 359
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(521, 649)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 37)
        Me.Label14.TabIndex = 360
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Khaki
        Me.Label15.Location = New System.Drawing.Point(521, 770)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 37)
        Me.Label15.TabIndex = 361
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Khaki
        Me.Label16.Location = New System.Drawing.Point(520, 890)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 37)
        Me.Label16.TabIndex = 362
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Khaki
        Me.Label17.Location = New System.Drawing.Point(626, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 97)
        Me.Label17.TabIndex = 363
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Khaki
        Me.Label18.Location = New System.Drawing.Point(626, 320)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 97)
        Me.Label18.TabIndex = 364
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Khaki
        Me.Label19.Location = New System.Drawing.Point(626, 559)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 97)
        Me.Label19.TabIndex = 365
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Khaki
        Me.Label20.Location = New System.Drawing.Point(626, 801)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 97)
        Me.Label20.TabIndex = 366
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Khaki
        Me.Label21.Location = New System.Drawing.Point(764, 261)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 457)
        Me.Label21.TabIndex = 367
        '
        'Lab66
        '
        Me.Lab66.BackColor = System.Drawing.Color.Yellow
        Me.Lab66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab66.Location = New System.Drawing.Point(352, 1034)
        Me.Lab66.Name = "Lab66"
        Me.Lab66.Size = New System.Drawing.Size(28, 19)
        Me.Lab66.TabIndex = 385
        Me.Lab66.Text = "66"
        Me.Lab66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab65
        '
        Me.Lab65.BackColor = System.Drawing.Color.Yellow
        Me.Lab65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab65.Location = New System.Drawing.Point(352, 989)
        Me.Lab65.Name = "Lab65"
        Me.Lab65.Size = New System.Drawing.Size(28, 19)
        Me.Lab65.TabIndex = 384
        Me.Lab65.Text = "65"
        Me.Lab65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab62
        '
        Me.Lab62.BackColor = System.Drawing.Color.Yellow
        Me.Lab62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
