Partial Class FormTABINT64
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBox68
        '
        Me.TextBox68.Size = New System.Drawing.Size(182, 17)
        Me.TextBox68.TabIndex = 67
        Me.TextBox68.Text = "TextBox68"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.White
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(244, 126)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(182, 17)
        Me.TextBox69.TabIndex = 68
        Me.TextBox69.Text = "TextBox69"
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(244, 158)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(182, 17)
        Me.TextBox70.TabIndex = 69
        Me.TextBox70.Text = "TextBox70"
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.White
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(244, 186)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(182, 17)
        Me.TextBox71.TabIndex = 70
        Me.TextBox71.Text = "TextBox71"
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(244, 218)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(182, 17)
        Me.TextBox72.TabIndex = 71
        Me.TextBox72.Text = "TextBox72"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.White
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(244, 246)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(182, 17)
        Me.TextBox73.TabIndex = 72
        Me.TextBox73.Text = "TextBox73"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(244, 278)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(182, 17)
        Me.TextBox74.TabIndex = 73
        Me.TextBox74.Text = "TextBox74"
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(244, 306)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(182, 17)
        Me.TextBox75.TabIndex = 74
        Me.TextBox75.Text = "TextBox75"
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(244, 338)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(182, 17)
        Me.TextBox76.TabIndex = 75
        Me.TextBox76.Text = "TextBox76"
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.White
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(244, 366)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(182, 17)
        Me.TextBox77.TabIndex = 76
        Me.TextBox77.Text = "TextBox77"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(244, 398)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(182, 17)
        Me.TextBox78.TabIndex = 77
        Me.TextBox78.Text = "TextBox78"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.White
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(244, 427)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(182, 17)
        Me.TextBox79.TabIndex = 78
        Me.TextBox79.Text = "TextBox79"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(244, 459)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(182, 17)
        Me.TextBox80.TabIndex = 79
        Me.TextBox80.Text = "TextBox80"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(244, 487)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(182, 17)
        Me.TextBox81.TabIndex = 80
        Me.TextBox81.Text = "TextBox81"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(244, 519)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(182, 17)
        Me.TextBox82.TabIndex = 81
        Me.TextBox82.Text = "TextBox82"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.White
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(244, 547)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(182, 17)
        Me.TextBox83.TabIndex = 82
        Me.TextBox83.Text = "TextBox83"
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(244, 579)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(182, 17)
        Me.TextBox84.TabIndex = 83
        Me.TextBox84.Text = "TextBox84"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.White
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(244, 607)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(182, 17)
        Me.TextBox85.TabIndex = 84
        Me.TextBox85.Text = "TextBox85"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(244, 639)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(182, 17)
        Me.TextBox86.TabIndex = 85
        Me.TextBox86.Text = "TextBox86"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(244, 667)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(182, 17)
        Me.TextBox87.TabIndex = 86
        Me.TextBox87.Text = "TextBox87"
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(244, 699)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(182, 17)
        Me.TextBox88.TabIndex = 87
        Me.TextBox88.Text = "TextBox88"
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.White
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(244, 727)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(182, 17)
        Me.TextBox89.TabIndex = 88
        Me.TextBox89.Text = "TextBox89"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(244, 759)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(182, 17)
        Me.TextBox90.TabIndex = 89
        Me.TextBox90.Text = "TextBox90"
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.White
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(244, 787)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(182, 17)
        Me.TextBox91.TabIndex = 90
        Me.TextBox91.Text = "TextBox91"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(244, 819)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(182, 17)
        Me.TextBox92.TabIndex = 91
        Me.TextBox92.Text = "TextBox92"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.White
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(244, 847)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(182, 17)
        Me.TextBox93.TabIndex = 92
        Me.TextBox93.Text = "TextBox93"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(244, 879)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(182, 17)
        Me.TextBox94.TabIndex = 93
        Me.TextBox94.Text = "TextBox94"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.White
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(244, 909)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(182, 17)
        Me.TextBox95.TabIndex = 94
        Me.TextBox95.Text = "TextBox95"
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(244, 940)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(182, 17)
        Me.TextBox96.TabIndex = 95
        Me.TextBox96.Text = "TextBox96"
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.White
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(363, 21)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(182, 17)
        Me.TextBox97.TabIndex = 96
        Me.TextBox97.Text = "TextBox97"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.White
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(363, 82)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(182, 17)
        Me.TextBox98.TabIndex = 97
        Me.TextBox98.Text = "TextBox98"
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.White
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(363, 142)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(182, 17)
        Me.TextBox99.TabIndex = 98
        Me.TextBox99.Text = "TextBox99"
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.White
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(363, 202)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(182, 17)
        Me.TextBox100.TabIndex = 99
        Me.TextBox100.Text = "TextBox100"
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.White
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(363, 262)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(182, 17)
        Me.TextBox101.TabIndex = 100
        Me.TextBox101.Text = "TextBox101"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.White
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(363, 322)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(182, 17)
        Me.TextBox102.TabIndex = 101
        Me.TextBox102.Text = "TextBox102"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.White
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(363, 382)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(182, 17)
        Me.TextBox103.TabIndex = 102
        Me.TextBox103.Text = "TextBox103"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.White
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(363, 443)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(182, 17)
        Me.TextBox104.TabIndex = 103
        Me.TextBox104.Text = "TextBox104"
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.White
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(363, 503)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(182, 17)
        Me.TextBox105.TabIndex = 104
        Me.TextBox105.Text = "TextBox105"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.White
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(363, 564)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(182, 17)
        Me.TextBox106.TabIndex = 105
        Me.TextBox106.Text = "TextBox106"
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.White
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(363, 624)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(182, 17)
        Me.TextBox107.TabIndex = 106
        Me.TextBox107.Text = "TextBox107"
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.White
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(363, 683)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(182, 17)
        Me.TextBox108.TabIndex = 107
        Me.TextBox108.Text = "TextBox108"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.White
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(363, 744)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(182, 17)
        Me.TextBox109.TabIndex = 108
        Me.TextBox109.Text = "TextBox109"
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.White
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(363, 804)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(182, 17)
        Me.TextBox110.TabIndex = 109
        Me.TextBox110.Text = "TextBox110"
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.White
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(363, 863)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(182, 17)
        Me.TextBox111.TabIndex = 110
        Me.TextBox111.Text = "TextBox111"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.White
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(363, 924)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(182, 17)
        Me.TextBox112.TabIndex = 111
        Me.TextBox112.Text = "TextBox112"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(468, 52)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(182, 17)
        Me.TextBox113.TabIndex = 112
        Me.TextBox113.Text = "TextBox113"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(468, 173)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(182, 17)
        Me.TextBox114.TabIndex = 113
        Me.TextBox114.Text = "TextBox114"
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.White
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(468, 293)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(182, 17)
        Me.TextBox115.TabIndex = 114
        Me.TextBox115.Text = "TextBox115"
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(468, 414)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(182, 17)
        Me.TextBox116.TabIndex = 115
        Me.TextBox116.Text = "TextBox116"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(468, 535)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(182, 17)
        Me.TextBox117.TabIndex = 116
        Me.TextBox117.Text = "TextBox117"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(468, 653)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(182, 17)
        Me.TextBox118.TabIndex = 117
        Me.TextBox118.Text = "TextBox118"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(468, 775)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(182, 17)
        Me.TextBox119.TabIndex = 118
        Me.TextBox119.Text = "TextBox119"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.White
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(468, 893)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(182, 17)
        Me.TextBox120.TabIndex = 119
        Me.TextBox120.Text = "TextBox120"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.White
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(540, 113)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(182, 17)
        Me.TextBox121.TabIndex = 120
        Me.TextBox121.Text = "TextBox121"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.White
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(540, 354)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(182, 17)
        Me.TextBox122.TabIndex = 121
        Me.TextBox122.Text = "TextBox122"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.White
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(540, 595)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(182, 17)
        Me.TextBox123.TabIndex = 122
        Me.TextBox123.Text = "TextBox123"
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.White
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(540, 836)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(182, 17)
        Me.TextBox124.TabIndex = 123
        Me.TextBox124.Text = "TextBox124"
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.White
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(606, 233)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(182, 17)
        Me.TextBox125.TabIndex = 124
        Me.TextBox125.Text = "TextBox125"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.White
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(606, 716)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(182, 17)
        Me.TextBox126.TabIndex = 125
        Me.TextBox126.Text = "TextBox126"
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.White
        Me.TextBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(522, 475)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(266, 21)
        Me.TextBox127.TabIndex = 126
        Me.TextBox127.Text = "TextBox127"
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.White
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(565, 926)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(197, 17)
        Me.TextBox138.TabIndex = 136
        Me.TextBox138.Text = "TextBox138"
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.White
        Me.TextBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(565, 943)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(197, 17)
        Me.TextBox139.TabIndex = 137
        Me.TextBox139.Text = "TextBox139"
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.White
        Me.TextBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.Location = New System.Drawing.Point(565, 960)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(197, 17)
        Me.TextBox140.TabIndex = 138
        Me.TextBox140.Text = "TextBox140"
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.White
        Me.TextBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(565, 977)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(197, 17)
        Me.TextBox141.TabIndex = 139
        Me.TextBox141.Text = "TextBox141"
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.White
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(565, 994)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(197, 17)
        Me.TextBox142.TabIndex = 140
        Me.TextBox142.Text = "TextBox142"
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.White
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(565, 1011)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(197, 17)
        Me.TextBox143.TabIndex = 141
        Me.TextBox143.Text = "TextBox143"
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.White
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(565, 1028)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(197, 17)
        Me.TextBox144.TabIndex = 142
        Me.TextBox144.Text = "TextBox144"
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.White
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(565, 1045)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(197, 17)
        Me.TextBox145.TabIndex = 143
        Me.TextBox145.Text = "TextBox145"
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.White
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(187, 0)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(28, 17)
        Me.TextBox146.TabIndex = 144
        Me.TextBox146.Text = "146"
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.White
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(187, 15)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(28, 17)
        Me.TextBox147.TabIndex = PlusPourIDCol1
        Me.TextBox147.TabStop = False
        Me.TextBox147.Text = "147"
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(187, 30)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(28, 17)
        Me.TextBox148.TabIndex = 146
        Me.TextBox148.Text = "148"
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(187, 45)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(28, 17)
        Me.TextBox149.TabIndex = 147
        Me.TextBox149.Text = "149"
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.White
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(187, 60)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(28, 17)
        Me.TextBox150.TabIndex = 148
        Me.TextBox150.Text = "150"
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.White
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(187, 75)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(28, 17)
        Me.TextBox151.TabIndex = 149
        Me.TextBox151.Text = "151"
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(187, 90)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(28, 17)
        Me.TextBox152.TabIndex = 150
        Me.TextBox152.Text = "152"
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(187, 105)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(28, 17)
        Me.TextBox153.TabIndex = 151
        Me.TextBox153.Text = "153"
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.White
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(187, 120)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(28, 17)
        Me.TextBox154.TabIndex = 152
        Me.TextBox154.Text = "154"
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.White
        Me.TextBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(187, 135)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(28, 17)
        Me.TextBox155.TabIndex = 153
        Me.TextBox155.Text = "155"
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(187, 150)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(28, 17)
        Me.TextBox156.TabIndex = 154
        Me.TextBox156.Text = "156"
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(187, 165)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(28, 17)
        Me.TextBox157.TabIndex = 155
        Me.TextBox157.Text = "157"
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.White
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(187, 180)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(28, 17)
        Me.TextBox158.TabIndex = 156
        Me.TextBox158.Text = "158"
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.White
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(187, 195)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(28, 17)
        Me.TextBox159.TabIndex = 157
        Me.TextBox159.Text = "159"
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(187, 210)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(28, 17)
        Me.TextBox160.TabIndex = 158
        Me.TextBox160.Text = "160"
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(187, 225)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(28, 17)
        Me.TextBox161.TabIndex = 159
        Me.TextBox161.Text = "161"
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.White
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(187, 240)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(28, 17)
        Me.TextBox162.TabIndex = 160
        Me.TextBox162.Text = "162"
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.White
        Me.TextBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(187, 255)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(28, 17)
        Me.TextBox163.TabIndex = 161
        Me.TextBox163.Text = "163"
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(187, 270)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(28, 17)
        Me.TextBox164.TabIndex = 162
        Me.TextBox164.Text = "164"
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(187, 285)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(28, 17)
        Me.TextBox165.TabIndex = 163
        Me.TextBox165.Text = "165"
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.White
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(187, 300)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(28, 17)
        Me.TextBox166.TabIndex = 164
        Me.TextBox166.Text = "166"
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.White
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(187, 315)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(28, 17)
        Me.TextBox167.TabIndex = 165
        Me.TextBox167.Text = "167"
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(187, 330)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(28, 17)
        Me.TextBox168.TabIndex = 166
        Me.TextBox168.Text = "168"
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.Location = New System.Drawing.Point(187, 345)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(28, 17)
        Me.TextBox169.TabIndex = 167
        Me.TextBox169.Text = "169"
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.White
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.Location = New System.Drawing.Point(187, 360)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(28, 17)
        Me.TextBox170.TabIndex = 168
        Me.TextBox170.Text = "170"
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.White
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(187, 375)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(28, 17)
        Me.TextBox171.TabIndex = 169
        Me.TextBox171.Text = "171"
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(187, 390)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(28, 17)
        Me.TextBox172.TabIndex = 170
        Me.TextBox172.Text = "172"
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(187, 405)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(28, 17)
        Me.TextBox173.TabIndex = 171
        Me.TextBox173.Text = "173"
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.White
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(187, 420)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(28, 17)
        Me.TextBox174.TabIndex = 172
        Me.TextBox174.Text = "174"
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.White
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(187, 435)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(28, 17)
        Me.TextBox175.TabIndex = 173
        Me.TextBox175.Text = "175"
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(187, 450)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(28, 17)
        Me.TextBox176.TabIndex = 174
        Me.TextBox176.Text = "176"
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(187, 465)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(28, 17)
        Me.TextBox177.TabIndex = 175
        Me.TextBox177.Text = "177"
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.White
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(187, 481)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(28, 17)
        Me.TextBox178.TabIndex = 176
        Me.TextBox178.Text = "178"
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.White
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(187, 496)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(28, 17)
        Me.TextBox179.TabIndex = 177
        Me.TextBox179.Text = "179"
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(187, 511)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(28, 17)
        Me.TextBox180.TabIndex = 178
        Me.TextBox180.Text = "180"
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(187, 526)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(28, 17)
        Me.TextBox181.TabIndex = 179
        Me.TextBox181.Text = "181"
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.White
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
