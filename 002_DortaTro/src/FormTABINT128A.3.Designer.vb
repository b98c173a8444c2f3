Partial Class FormTABINT128A
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TextBox77.Size = New System.Drawing.Size(182, 17)
        Me.TextBox77.TabIndex = 616
        Me.TextBox77.Tag = "Big77"
        Me.TextBox77.Text = "TextBox77"
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(245, 338)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(182, 17)
        Me.TextBox76.TabIndex = 615
        Me.TextBox76.Tag = "Big76"
        Me.TextBox76.Text = "TextBox76"
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(245, 306)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(182, 17)
        Me.TextBox75.TabIndex = 614
        Me.TextBox75.Tag = "Big75"
        Me.TextBox75.Text = "TextBox75"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(245, 278)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(182, 17)
        Me.TextBox74.TabIndex = 613
        Me.TextBox74.Tag = "Big74"
        Me.TextBox74.Text = "TextBox74"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.White
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(245, 246)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(182, 17)
        Me.TextBox73.TabIndex = 612
        Me.TextBox73.Tag = "Big73"
        Me.TextBox73.Text = "TextBox73"
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(245, 218)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(182, 17)
        Me.TextBox72.TabIndex = 611
        Me.TextBox72.Tag = "Big72"
        Me.TextBox72.Text = "TextBox72"
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.White
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(245, 186)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(182, 17)
        Me.TextBox71.TabIndex = 610
        Me.TextBox71.Tag = "Big71"
        Me.TextBox71.Text = "TextBox71"
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(245, 158)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(182, 17)
        Me.TextBox70.TabIndex = 609
        Me.TextBox70.Tag = "Big70"
        Me.TextBox70.Text = "TextBox70"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.White
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(245, 126)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(182, 17)
        Me.TextBox69.TabIndex = 608
        Me.TextBox69.Tag = "Big69"
        Me.TextBox69.Text = "TextBox69"
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(245, 98)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(182, 17)
        Me.TextBox68.TabIndex = 607
        Me.TextBox68.Tag = "Big68"
        Me.TextBox68.Text = "TextBox68"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.White
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(245, 66)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(182, 17)
        Me.TextBox67.TabIndex = 606
        Me.TextBox67.Tag = "Big67"
        Me.TextBox67.Text = "TextBox67"
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(245, 38)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(182, 17)
        Me.TextBox66.TabIndex = 605
        Me.TextBox66.Tag = "Big66"
        Me.TextBox66.Text = "TextBox66"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.White
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(245, 4)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(182, 17)
        Me.TextBox65.TabIndex = 604
        Me.TextBox65.Tag = "Big65"
        Me.TextBox65.Text = "TextBox65"
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(2, 946)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(186, 17)
        Me.TextBox64.TabIndex = 603
        Me.TextBox64.Tag = "Big251"
        Me.TextBox64.Text = "TextBox64"
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(2, 931)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(186, 17)
        Me.TextBox63.TabIndex = 602
        Me.TextBox63.Tag = "Big252"
        Me.TextBox63.Text = "TextBox63"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.White
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(2, 916)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(186, 17)
        Me.TextBox62.TabIndex = 601
        Me.TextBox62.Tag = "Big249"
        Me.TextBox62.Text = "TextBox62"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.White
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(2, 901)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(186, 17)
        Me.TextBox61.TabIndex = 600
        Me.TextBox61.Tag = "Big250"
        Me.TextBox61.Text = "TextBox61"
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox60.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(2, 886)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(186, 17)
        Me.TextBox60.TabIndex = 599
        Me.TextBox60.Tag = "Big247"
        Me.TextBox60.Text = "TextBox60"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox59.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(2, 871)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(186, 17)
        Me.TextBox59.TabIndex = 598
        Me.TextBox59.Tag = "Big248"
        Me.TextBox59.Text = "TextBox59"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.White
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(2, 856)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(186, 17)
        Me.TextBox58.TabIndex = 597
        Me.TextBox58.Tag = "Big245"
        Me.TextBox58.Text = "TextBox58"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.White
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(2, 841)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(186, 17)
        Me.TextBox57.TabIndex = 596
        Me.TextBox57.Tag = "Big246"
        Me.TextBox57.Text = "TextBox57"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(2, 826)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(186, 17)
        Me.TextBox56.TabIndex = 595
        Me.TextBox56.Tag = "Big243"
        Me.TextBox56.Text = "TextBox56"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(2, 811)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(186, 17)
        Me.TextBox55.TabIndex = 594
        Me.TextBox55.Tag = "Big244"
        Me.TextBox55.Text = "TextBox55"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.White
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(2, 796)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(186, 17)
        Me.TextBox54.TabIndex = 593
        Me.TextBox54.Tag = "Big241"
        Me.TextBox54.Text = "TextBox54"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.White
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(2, 781)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(186, 17)
        Me.TextBox53.TabIndex = 592
        Me.TextBox53.Tag = "Big242"
        Me.TextBox53.Text = "TextBox53"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(2, 766)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(186, 17)
        Me.TextBox52.TabIndex = 591
        Me.TextBox52.Tag = "Big239"
        Me.TextBox52.Text = "TextBox52"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(2, 751)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(186, 17)
        Me.TextBox51.TabIndex = 590
        Me.TextBox51.Tag = "Big240"
        Me.TextBox51.Text = "TextBox51"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(2, 736)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(186, 17)
        Me.TextBox50.TabIndex = 589
        Me.TextBox50.Tag = "Big237"
        Me.TextBox50.Text = "TextBox50"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.White
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(2, 721)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(186, 17)
        Me.TextBox49.TabIndex = 588
        Me.TextBox49.Tag = "Big238"
        Me.TextBox49.Text = "TextBox49"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(2, 706)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(186, 17)
        Me.TextBox48.TabIndex = 587
        Me.TextBox48.Tag = "Big235"
        Me.TextBox48.Text = "TextBox48"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(2, 691)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(186, 17)
        Me.TextBox47.TabIndex = 586
        Me.TextBox47.Tag = "Big236"
        Me.TextBox47.Text = "TextBox47"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(2, 676)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(186, 17)
        Me.TextBox46.TabIndex = 585
        Me.TextBox46.Tag = "Big233"
        Me.TextBox46.Text = "TextBox46"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(2, 661)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(186, 17)
        Me.TextBox45.TabIndex = 584
        Me.TextBox45.Tag = "Big234"
        Me.TextBox45.Text = "TextBox45"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(2, 646)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(186, 17)
        Me.TextBox44.TabIndex = 583
        Me.TextBox44.Tag = "Big231"
        Me.TextBox44.Text = "TextBox44"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(2, 631)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(186, 17)
        Me.TextBox43.TabIndex = 582
        Me.TextBox43.Tag = "Big232"
        Me.TextBox43.Text = "TextBox43"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(2, 616)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(186, 17)
        Me.TextBox42.TabIndex = 581
        Me.TextBox42.Tag = "Big229"
        Me.TextBox42.Text = "TextBox42"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(2, 601)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(186, 17)
        Me.TextBox41.TabIndex = 580
        Me.TextBox41.Tag = "Big230"
        Me.TextBox41.Text = "TextBox41"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(2, 586)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(186, 17)
        Me.TextBox40.TabIndex = 579
        Me.TextBox40.Tag = "Big227"
        Me.TextBox40.Text = "TextBox40"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(2, 571)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(186, 17)
        Me.TextBox39.TabIndex = 578
        Me.TextBox39.Tag = "Big228"
        Me.TextBox39.Text = "TextBox39"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(2, 556)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(186, 17)
        Me.TextBox38.TabIndex = 577
        Me.TextBox38.Tag = "Big225"
        Me.TextBox38.Text = "TextBox38"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(2, 541)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(186, 17)
        Me.TextBox37.TabIndex = 576
        Me.TextBox37.Tag = "Big226"
        Me.TextBox37.Text = "TextBox37"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(2, 526)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(186, 17)
        Me.TextBox36.TabIndex = 575
        Me.TextBox36.Tag = "Big223"
        Me.TextBox36.Text = "TextBox36"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(2, 511)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(186, 17)
        Me.TextBox35.TabIndex = 574
        Me.TextBox35.Tag = "Big224"
        Me.TextBox35.Text = "TextBox35"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(2, 496)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(186, 17)
        Me.TextBox34.TabIndex = 573
        Me.TextBox34.Tag = "Big221"
        Me.TextBox34.Text = "TextBox34"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(2, 481)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(186, 17)
        Me.TextBox33.TabIndex = 572
        Me.TextBox33.Tag = "Big222"
        Me.TextBox33.Text = "TextBox33"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(2, 465)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(186, 17)
        Me.TextBox32.TabIndex = 571
        Me.TextBox32.Tag = "Big219"
        Me.TextBox32.Text = "TextBox32"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(2, 450)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(186, 17)
        Me.TextBox31.TabIndex = 570
        Me.TextBox31.Tag = "Big220"
        Me.TextBox31.Text = "TextBox31"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(2, 435)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(186, 17)
        Me.TextBox30.TabIndex = 569
        Me.TextBox30.Tag = "Big217"
        Me.TextBox30.Text = "TextBox30"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(2, 420)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(186, 17)
        Me.TextBox29.TabIndex = 568
        Me.TextBox29.Tag = "Big218"
        Me.TextBox29.Text = "TextBox29"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(2, 405)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(186, 17)
        Me.TextBox28.TabIndex = 567
        Me.TextBox28.Tag = "Big215"
        Me.TextBox28.Text = "TextBox28"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(2, 390)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(186, 17)
        Me.TextBox27.TabIndex = 566
        Me.TextBox27.Tag = "Big216"
        Me.TextBox27.Text = "TextBox27"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(2, 375)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(186, 17)
        Me.TextBox26.TabIndex = 565
        Me.TextBox26.Tag = "Big213"
        Me.TextBox26.Text = "TextBox26"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(2, 360)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(186, 17)
        Me.TextBox25.TabIndex = 564
        Me.TextBox25.Tag = "Big214"
        Me.TextBox25.Text = "TextBox25"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(2, 345)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(186, 17)
        Me.TextBox24.TabIndex = 563
        Me.TextBox24.Tag = "Big211"
        Me.TextBox24.Text = "TextBox24"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(2, 330)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(186, 17)
        Me.TextBox23.TabIndex = 562
        Me.TextBox23.Tag = "Big212"
        Me.TextBox23.Text = "TextBox23"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(2, 315)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(186, 17)
        Me.TextBox22.TabIndex = 561
        Me.TextBox22.Tag = "Big209"
        Me.TextBox22.Text = "TextBox22"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(2, 300)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(186, 17)
        Me.TextBox21.TabIndex = 560
        Me.TextBox21.Tag = "Big210"
        Me.TextBox21.Text = "TextBox21"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(2, 285)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(186, 17)
        Me.TextBox20.TabIndex = 559
        Me.TextBox20.Tag = "Big207"
        Me.TextBox20.Text = "TextBox20"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(2, 270)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(186, 17)
        Me.TextBox19.TabIndex = 558
        Me.TextBox19.Tag = "Big208"
        Me.TextBox19.Text = "TextBox19"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(2, 255)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(186, 17)
        Me.TextBox18.TabIndex = 557
        Me.TextBox18.Tag = "Big205"
        Me.TextBox18.Text = "TextBox18"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(2, 240)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(186, 17)
        Me.TextBox17.TabIndex = 556
        Me.TextBox17.Tag = "Big206"
        Me.TextBox17.Text = "TextBox17"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(2, 225)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(186, 17)
        Me.TextBox16.TabIndex = 555
        Me.TextBox16.Tag = "Big203"
        Me.TextBox16.Text = "TextBox16"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(2, 210)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(186, 17)
        Me.TextBox15.TabIndex = 554
        Me.TextBox15.Tag = "Big204"
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(2, 195)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(186, 17)
        Me.TextBox14.TabIndex = 553
        Me.TextBox14.Tag = "Big201"
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(2, 180)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(186, 17)
        Me.TextBox13.TabIndex = 552
        Me.TextBox13.Tag = "Big202"
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(2, 165)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(186, 17)
        Me.TextBox12.TabIndex = 551
        Me.TextBox12.Tag = "Big199"
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(2, 150)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(186, 17)
        Me.TextBox11.TabIndex = 550
        Me.TextBox11.Tag = "Big200"
        Me.TextBox11.Text = "TextBox11"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(2, 135)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(186, 17)
        Me.TextBox10.TabIndex = 549
        Me.TextBox10.Tag = "Big197"
        Me.TextBox10.Text = "TextBox10"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(2, 120)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(186, 17)
        Me.TextBox9.TabIndex = 548
        Me.TextBox9.Tag = "Big198"
        Me.TextBox9.Text = "TextBox9"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(2, 105)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(186, 17)
        Me.TextBox8.TabIndex = 547
        Me.TextBox8.Tag = "Big195"
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(2, 90)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(186, 17)
        Me.TextBox7.TabIndex = 546
        Me.TextBox7.Tag = "Big196"
        Me.TextBox7.Text = "TextBox7"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(2, 75)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(186, 17)
        Me.TextBox6.TabIndex = 545
        Me.TextBox6.Tag = "Big193"
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(2, 60)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(186, 17)
        Me.TextBox5.TabIndex = 544
        Me.TextBox5.Tag = "Big194"
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(2, 45)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(186, 17)
        Me.TextBox4.TabIndex = 543
        Me.TextBox4.Tag = "Big191"
        Me.TextBox4.Text = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(2, 30)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(186, 17)
        Me.TextBox3.TabIndex = 542
        Me.TextBox3.Tag = "Big192"
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(2, 15)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(186, 17)
        Me.TextBox2.TabIndex = 541
        Me.TextBox2.Tag = "Big189"
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(2, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(186, 17)
        Me.TextBox1.TabIndex = 540
        Me.TextBox1.Tag = "Big190"
        Me.TextBox1.Text = "TextBox1"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Khaki
        Me.Label9.Location = New System.Drawing.Point(522, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 37)
        Me.Label9.TabIndex = 884
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Khaki
        Me.Label10.Location = New System.Drawing.Point(521, 167)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 37)
        Me.Label10.TabIndex = 885
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.Location = New System.Drawing.Point(521, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 37)
        Me.Label11.TabIndex = 886
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Khaki
        Me.Label12.Location = New System.Drawing.Point(522, 409)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 37)
        Me.Label12.TabIndex = 887
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Khaki
        Me.Label13.Location = New System.Drawing.Point(522, 529)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 37)
        Me.Label13.TabIndex = 888
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(522, 649)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 37)
        Me.Label14.TabIndex = 889
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Khaki
        Me.Label15.Location = New System.Drawing.Point(522, 770)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 37)
        Me.Label15.TabIndex = 890
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Khaki
        Me.Label16.Location = New System.Drawing.Point(521, 890)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 37)
        Me.Label16.TabIndex = 891
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Khaki
        Me.Label17.Location = New System.Drawing.Point(627, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 97)
        Me.Label17.TabIndex = 892
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Khaki
        Me.Label18.Location = New System.Drawing.Point(627, 320)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 97)
        Me.Label18.TabIndex = 893
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Khaki
        Me.Label19.Location = New System.Drawing.Point(627, 559)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 97)
        Me.Label19.TabIndex = 894
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Khaki
        Me.Label20.Location = New System.Drawing.Point(627, 801)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 97)
        Me.Label20.TabIndex = 895
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Khaki
        Me.Label22.Location = New System.Drawing.Point(699, 126)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 231)
        Me.Label22.TabIndex = 919
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Khaki
        Me.Label23.Location = New System.Drawing.Point(699, 612)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 231)
        Me.Label23.TabIndex = 918
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.Color.White
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox278.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox278.ForeColor = System.Drawing.Color.Navy
        Me.TextBox278.Location = New System.Drawing.Point(714, 251)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(75, 9)
        Me.TextBox278.TabIndex = 807
        Me.TextBox278.Tag = "Big176"
        Me.TextBox278.Text = "278"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(733, 454)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 58)
        Me.Label1.TabIndex = 920
        Me.Label1.Text = "A"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonTABPRINCIPAL
        '
        Me.ButtonTABPRINCIPAL.BackColor = System.Drawing.Color.Yellow
        Me.ButtonTABPRINCIPAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTABPRINCIPAL.Location = New System.Drawing.Point(576, 474)
        Me.ButtonTABPRINCIPAL.Name = "ButtonTABPRINCIPAL"
        Me.ButtonTABPRINCIPAL.Size = New System.Drawing.Size(126, 23)
        Me.ButtonTABPRINCIPAL.TabIndex = 917
        Me.ButtonTABPRINCIPAL.Text = "TABLEAU"
        Me.ButtonTABPRINCIPAL.UseVisualStyleBackColor = False
        '
        'FormTABINT128A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Goldenrod
        Me.ClientSize = New System.Drawing.Size(792, 976)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonTABPRINCIPAL)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.TextBox288)
        Me.Controls.Add(Me.TextBox287)
        Me.Controls.Add(Me.TextBox286)
        Me.Controls.Add(Me.TextBox285)
        Me.Controls.Add(Me.Lab122)
        Me.Controls.Add(Me.Lab121)
        Me.Controls.Add(Me.Lab116)
        Me.Controls.Add(Me.Lab115)
        Me.Controls.Add(Me.Lab114)
        Me.Controls.Add(Me.Lab113)
        Me.Controls.Add(Me.Lab104)
        Me.Controls.Add(Me.Lab103)
        Me.Controls.Add(Me.Lab102)
        Me.Controls.Add(Me.Lab101)
        Me.Controls.Add(Me.Lab100)
        Me.Controls.Add(Me.Lab99)
        Me.Controls.Add(Me.Lab98)
        Me.Controls.Add(Me.Lab97)
        Me.Controls.Add(Me.Lab80)
        Me.Controls.Add(Me.Lab79)
        Me.Controls.Add(Me.Lab78)
        Me.Controls.Add(Me.Lab77)
        Me.Controls.Add(Me.Lab76)
        Me.Controls.Add(Me.Lab75)
        Me.Controls.Add(Me.Lab74)
        Me.Controls.Add(Me.Lab73)
        Me.Controls.Add(Me.Lab72)
        Me.Controls.Add(Me.Lab71)
        Me.Controls.Add(Me.Lab70)
        Me.Controls.Add(Me.Lab69)
        Me.Controls.Add(Me.Lab68)
        Me.Controls.Add(Me.Lab67)
        Me.Controls.Add(Me.Lab66)
        Me.Controls.Add(Me.Lab65)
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

    End Sub

End Class
