Partial Class Form64RI
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(160, 15)
        Me.TextBox39.TabIndex = 580
        Me.TextBox39.Text = "TextBox39"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.CausesValidation = False
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(620, 122)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(160, 15)
        Me.TextBox38.TabIndex = 579
        Me.TextBox38.Text = "TextBox38"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.CausesValidation = False
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(620, 100)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(160, 15)
        Me.TextBox37.TabIndex = 578
        Me.TextBox37.Text = "TextBox37"
        '
        'TextBox36
        '
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.CausesValidation = False
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(620, 78)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(160, 15)
        Me.TextBox36.TabIndex = 577
        Me.TextBox36.Text = "TextBox36"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.CausesValidation = False
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(620, 54)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(160, 15)
        Me.TextBox35.TabIndex = 576
        Me.TextBox35.Text = "TextBox35"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.CausesValidation = False
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(620, 31)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(160, 15)
        Me.TextBox34.TabIndex = 575
        Me.TextBox34.Text = "TextBox34"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.CausesValidation = False
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox33.Location = New System.Drawing.Point(620, 5)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(160, 15)
        Me.TextBox33.TabIndex = 574
        Me.TextBox33.Text = "TextBox33"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.CausesValidation = False
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(12, 728)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(160, 15)
        Me.TextBox32.TabIndex = 573
        Me.TextBox32.Text = "TextBox32"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox31.CausesValidation = False
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(12, 703)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(160, 15)
        Me.TextBox31.TabIndex = 572
        Me.TextBox31.Text = "TextBox31"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.CausesValidation = False
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(12, 678)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(160, 15)
        Me.TextBox30.TabIndex = 571
        Me.TextBox30.Text = "TextBox30"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.CausesValidation = False
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(12, 653)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(160, 15)
        Me.TextBox29.TabIndex = 570
        Me.TextBox29.Text = "TextBox29"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.CausesValidation = False
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(12, 630)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(160, 15)
        Me.TextBox28.TabIndex = 569
        Me.TextBox28.Text = "TextBox28"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.CausesValidation = False
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(12, 606)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(160, 15)
        Me.TextBox27.TabIndex = 568
        Me.TextBox27.Text = "TextBox27"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.CausesValidation = False
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(12, 583)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(160, 15)
        Me.TextBox26.TabIndex = 567
        Me.TextBox26.Text = "TextBox26"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.CausesValidation = False
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(12, 560)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(160, 15)
        Me.TextBox25.TabIndex = 566
        Me.TextBox25.Text = "TextBox25"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.CausesValidation = False
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(12, 537)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(160, 15)
        Me.TextBox24.TabIndex = 565
        Me.TextBox24.Text = "TextBox24"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.CausesValidation = False
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(12, 514)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(160, 15)
        Me.TextBox23.TabIndex = 564
        Me.TextBox23.Text = "TextBox23"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.CausesValidation = False
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(12, 491)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(160, 15)
        Me.TextBox22.TabIndex = 563
        Me.TextBox22.Text = "TextBox22"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.CausesValidation = False
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(12, 468)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(160, 15)
        Me.TextBox21.TabIndex = 562
        Me.TextBox21.Text = "TextBox21"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.CausesValidation = False
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(12, 445)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(160, 15)
        Me.TextBox20.TabIndex = 561
        Me.TextBox20.Text = "TextBox20"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.White
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.CausesValidation = False
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(12, 422)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(160, 15)
        Me.TextBox19.TabIndex = 560
        Me.TextBox19.Text = "TextBox19"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.CausesValidation = False
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(12, 399)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(160, 15)
        Me.TextBox18.TabIndex = 559
        Me.TextBox18.Text = "TextBox18"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.CausesValidation = False
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(12, 376)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(160, 15)
        Me.TextBox17.TabIndex = 558
        Me.TextBox17.Text = "TextBox17"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.CausesValidation = False
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(12, 353)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(160, 15)
        Me.TextBox16.TabIndex = 557
        Me.TextBox16.Text = "TextBox16"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.CausesValidation = False
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(12, 330)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(160, 15)
        Me.TextBox15.TabIndex = 556
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.CausesValidation = False
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(12, 307)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(160, 15)
        Me.TextBox14.TabIndex = 555
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.CausesValidation = False
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(12, 284)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(160, 15)
        Me.TextBox13.TabIndex = 554
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.CausesValidation = False
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(12, 261)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(160, 15)
        Me.TextBox12.TabIndex = 553
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.CausesValidation = False
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(12, 238)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(160, 15)
        Me.TextBox11.TabIndex = 552
        Me.TextBox11.Text = "TextBox11"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.CausesValidation = False
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(12, 215)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(160, 15)
        Me.TextBox10.TabIndex = 551
        Me.TextBox10.Text = "TextBox10"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.CausesValidation = False
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(12, 192)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(160, 15)
        Me.TextBox9.TabIndex = 550
        Me.TextBox9.Text = "TextBox9"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.CausesValidation = False
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(12, 169)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(160, 15)
        Me.TextBox8.TabIndex = 549
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.CausesValidation = False
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(12, 146)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(160, 15)
        Me.TextBox7.TabIndex = 548
        Me.TextBox7.Text = "TextBox7"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.CausesValidation = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(12, 123)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(160, 15)
        Me.TextBox6.TabIndex = 547
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.CausesValidation = False
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(12, 100)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 15)
        Me.TextBox5.TabIndex = 546
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.CausesValidation = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(12, 77)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 15)
        Me.TextBox4.TabIndex = 545
        Me.TextBox4.Text = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.CausesValidation = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 15)
        Me.TextBox3.TabIndex = 544
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.CausesValidation = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(12, 31)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 15)
        Me.TextBox2.TabIndex = 543
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.CausesValidation = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 15)
        Me.TextBox1.TabIndex = 542
        Me.TextBox1.Text = "TextBox1"
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox96.CausesValidation = False
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(540, 715)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(160, 15)
        Me.TextBox96.TabIndex = 637
        Me.TextBox96.Text = "TextBox96"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox95.CausesValidation = False
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(540, 664)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(160, 15)
        Me.TextBox95.TabIndex = 636
        Me.TextBox95.Text = "TextBox95"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox94.CausesValidation = False
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(540, 618)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(160, 15)
        Me.TextBox94.TabIndex = 635
        Me.TextBox94.Text = "TextBox94"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox93.CausesValidation = False
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(540, 572)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(160, 15)
        Me.TextBox93.TabIndex = 634
        Me.TextBox93.Text = "TextBox93"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox92.CausesValidation = False
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(540, 526)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(160, 15)
        Me.TextBox92.TabIndex = 633
        Me.TextBox92.Text = "TextBox92"
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox91.CausesValidation = False
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(540, 479)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(160, 15)
        Me.TextBox91.TabIndex = 632
        Me.TextBox91.Text = "TextBox91"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox90.CausesValidation = False
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(540, 434)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(160, 15)
        Me.TextBox90.TabIndex = 631
        Me.TextBox90.Text = "TextBox90"
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox89.CausesValidation = False
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(540, 388)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(160, 15)
        Me.TextBox89.TabIndex = 630
        Me.TextBox89.Text = "TextBox89"
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox88.CausesValidation = False
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(540, 341)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(160, 15)
        Me.TextBox88.TabIndex = 629
        Me.TextBox88.Text = "TextBox88"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox87.CausesValidation = False
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(540, 295)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(160, 15)
        Me.TextBox87.TabIndex = 628
        Me.TextBox87.Text = "TextBox87"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox86.CausesValidation = False
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(540, 249)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(160, 15)
        Me.TextBox86.TabIndex = 627
        Me.TextBox86.Text = "TextBox86"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox85.CausesValidation = False
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(540, 203)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(160, 15)
        Me.TextBox85.TabIndex = 626
        Me.TextBox85.Text = "TextBox85"
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox84.CausesValidation = False
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(540, 158)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(160, 15)
        Me.TextBox84.TabIndex = 625
        Me.TextBox84.Text = "TextBox84"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox83.CausesValidation = False
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(540, 111)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(160, 15)
        Me.TextBox83.TabIndex = 624
        Me.TextBox83.Text = "TextBox83"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox82.CausesValidation = False
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(540, 66)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(160, 15)
        Me.TextBox82.TabIndex = 623
        Me.TextBox82.Text = "TextBox82"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox81.CausesValidation = False
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(540, 19)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(160, 15)
        Me.TextBox81.TabIndex = 622
        Me.TextBox81.Text = "TextBox81"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox80.CausesValidation = False
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(92, 716)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(160, 15)
        Me.TextBox80.TabIndex = 621
        Me.TextBox80.Text = "TextBox80"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox79.CausesValidation = False
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(92, 666)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(160, 15)
        Me.TextBox79.TabIndex = 620
        Me.TextBox79.Text = "TextBox79"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox78.CausesValidation = False
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(92, 618)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(160, 15)
        Me.TextBox78.TabIndex = 619
        Me.TextBox78.Text = "TextBox78"
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox77.CausesValidation = False
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(92, 572)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(160, 15)
        Me.TextBox77.TabIndex = 618
        Me.TextBox77.Text = "TextBox77"
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox76.CausesValidation = False
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(92, 526)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(160, 15)
        Me.TextBox76.TabIndex = 617
        Me.TextBox76.Text = "TextBox76"
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox75.CausesValidation = False
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(92, 480)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(160, 15)
        Me.TextBox75.TabIndex = 616
        Me.TextBox75.Text = "TextBox75"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox74.CausesValidation = False
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(92, 434)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(160, 15)
        Me.TextBox74.TabIndex = 615
        Me.TextBox74.Text = "TextBox74"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox73.CausesValidation = False
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(92, 389)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(160, 15)
        Me.TextBox73.TabIndex = 614
        Me.TextBox73.Text = "TextBox73"
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox72.CausesValidation = False
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(92, 342)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(160, 15)
        Me.TextBox72.TabIndex = 613
        Me.TextBox72.Text = "TextBox72"
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.CausesValidation = False
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(92, 296)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(160, 15)
        Me.TextBox71.TabIndex = 612
        Me.TextBox71.Text = "TextBox71"
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox70.CausesValidation = False
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(92, 250)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(160, 15)
        Me.TextBox70.TabIndex = 611
        Me.TextBox70.Text = "TextBox70"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.CausesValidation = False
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(92, 204)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(160, 15)
        Me.TextBox69.TabIndex = 610
        Me.TextBox69.Text = "TextBox69"
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox68.CausesValidation = False
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(92, 157)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(160, 15)
        Me.TextBox68.TabIndex = 609
        Me.TextBox68.Text = "TextBox68"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox67.CausesValidation = False
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(92, 112)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(160, 15)
        Me.TextBox67.TabIndex = 608
        Me.TextBox67.Text = "TextBox67"
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox66.CausesValidation = False
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(92, 66)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(160, 15)
        Me.TextBox66.TabIndex = 607
        Me.TextBox66.Text = "TextBox66"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.CausesValidation = False
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(92, 19)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(160, 15)
        Me.TextBox65.TabIndex = 606
        Me.TextBox65.Text = "TextBox65"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.BackColor = System.Drawing.Color.Pink
        Me.LinkLabel23.Location = New System.Drawing.Point(332, 187)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(16, 362)
        Me.LinkLabel23.TabIndex = 795
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.Color.Pink
        Me.LinkLabel1.Location = New System.Drawing.Point(444, 191)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(16, 362)
        Me.LinkLabel1.TabIndex = 796
        '
        'LinkLabel21
        '
        Me.LinkLabel21.BackColor = System.Drawing.Color.SandyBrown
        Me.LinkLabel21.Location = New System.Drawing.Point(404, 373)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(16, 40)
        Me.LinkLabel21.TabIndex = 797
        '
        'LinkLabel2
        '
        Me.LinkLabel2.BackColor = System.Drawing.Color.SandyBrown
        Me.LinkLabel2.Location = New System.Drawing.Point(372, 375)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(16, 40)
        Me.LinkLabel2.TabIndex = 798
        '
        'LinkLabel3
        '
        Me.LinkLabel3.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel3.Location = New System.Drawing.Point(236, 305)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel3.TabIndex = 799
        '
        'LinkLabel4
        '
        Me.LinkLabel4.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel4.Location = New System.Drawing.Point(236, 213)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel4.TabIndex = 800
        '
        'LinkLabel5
        '
        Me.LinkLabel5.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel5.Location = New System.Drawing.Point(236, 119)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel5.TabIndex = 801
        '
        'LinkLabel6
        '
        Me.LinkLabel6.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel6.Location = New System.Drawing.Point(236, 27)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel6.TabIndex = 802
        '
        'LinkLabel7
        '
        Me.LinkLabel7.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel7.Location = New System.Drawing.Point(540, 29)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel7.TabIndex = 803
        '
        'LinkLabel8
        '
        Me.LinkLabel8.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel8.Location = New System.Drawing.Point(540, 119)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel8.TabIndex = 804
        '
        'LinkLabel9
        '
        Me.LinkLabel9.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel9.Location = New System.Drawing.Point(540, 211)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel9.TabIndex = 805
        '
        'LinkLabel10
        '
        Me.LinkLabel10.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel10.Location = New System.Drawing.Point(540, 303)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel10.TabIndex = 806
        '
        'LinkLabel11
        '
        Me.LinkLabel11.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel11.Location = New System.Drawing.Point(236, 399)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel11.TabIndex = 807
        '
        'LinkLabel12
        '
        Me.LinkLabel12.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel12.Location = New System.Drawing.Point(540, 399)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel12.TabIndex = 808
        '
        'LinkLabel13
        '
        Me.LinkLabel13.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel13.Location = New System.Drawing.Point(236, 487)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel13.TabIndex = 809
        '
        'LinkLabel14
        '
        Me.LinkLabel14.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel14.Location = New System.Drawing.Point(540, 487)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel14.TabIndex = 810
        '
        'LinkLabel15
        '
        Me.LinkLabel15.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel15.Location = New System.Drawing.Point(236, 583)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel15.TabIndex = 811
        '
        'LinkLabel16
        '
        Me.LinkLabel16.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel16.Location = New System.Drawing.Point(540, 579)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel16.TabIndex = 812
        '
        'LinkLabel17
        '
        Me.LinkLabel17.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel17.Location = New System.Drawing.Point(236, 673)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel17.TabIndex = 813
        '
        'LinkLabel18
        '
        Me.LinkLabel18.BackColor = System.Drawing.Color.Honeydew
        Me.LinkLabel18.Location = New System.Drawing.Point(540, 673)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(16, 42)
        Me.LinkLabel18.TabIndex = 814
        '
        'LinkLabel19
        '
        Me.LinkLabel19.BackColor = System.Drawing.Color.LightCyan
        Me.LinkLabel19.Location = New System.Drawing.Point(300, 99)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(16, 180)
        Me.LinkLabel19.TabIndex = 815
        '
        'LinkLabel20
        '
        Me.LinkLabel20.BackColor = System.Drawing.Color.LightCyan
        Me.LinkLabel20.Location = New System.Drawing.Point(476, 97)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(16, 180)
        Me.LinkLabel20.TabIndex = 816
        '
        'LinkLabel22
        '
        Me.LinkLabel22.BackColor = System.Drawing.Color.LightCyan
        Me.LinkLabel22.Location = New System.Drawing.Point(300, 467)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(16, 180)
        Me.LinkLabel22.TabIndex = 817
        '
        'LinkLabel24
        '
        Me.LinkLabel24.BackColor = System.Drawing.Color.LightCyan
        Me.LinkLabel24.Location = New System.Drawing.Point(476, 465)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(16, 180)
        Me.LinkLabel24.TabIndex = 818
        '
        'LinkLabel25
        '
        Me.LinkLabel25.BackColor = System.Drawing.SystemColors.Window
        Me.LinkLabel25.Location = New System.Drawing.Point(268, 51)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(16, 86)
        Me.LinkLabel25.TabIndex = 819
        '
        'LinkLabel26
        '
        Me.LinkLabel26.BackColor = System.Drawing.SystemColors.Window
        Me.LinkLabel26.Location = New System.Drawing.Point(508, 53)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(16, 86)
        Me.LinkLabel26.TabIndex = 820
        '
        'LinkLabel27
        '
        Me.LinkLabel27.BackColor = System.Drawing.SystemColors.Window
        Me.LinkLabel27.Location = New System.Drawing.Point(268, 237)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(16, 86)
        Me.LinkLabel27.TabIndex = 821
        '
        'LinkLabel28
        '
        Me.LinkLabel28.BackColor = System.Drawing.SystemColors.Window
        Me.LinkLabel28.Location = New System.Drawing.Point(508, 235)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(16, 86)
        Me.LinkLabel28.TabIndex = 822
        '
        'LinkLabel29
        '
        Me.LinkLabel29.BackColor = System.Drawing.SystemColors.Window
        Me.LinkLabel29.Location = New System.Drawing.Point(268, 421)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(16, 86)
        Me.LinkLabel29.TabIndex = 823
        '
        'LinkLabel30
        '
        Me.LinkLabel30.BackColor = System.Drawing.SystemColors.Window
        Me.LinkLabel30.Location = New System.Drawing.Point(508, 417)
        Me.LinkLabel30.Name = "LinkLabel30"
    End Sub

End Class
