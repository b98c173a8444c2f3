Partial Class Form64RI
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.Label25m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25m.CausesValidation = False
        Me.Label25m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25m.ForeColor = System.Drawing.Color.Navy
        Me.Label25m.Location = New System.Drawing.Point(700, 387)
        Me.Label25m.Name = "Label25m"
        Me.Label25m.Size = New System.Drawing.Size(16, 12)
        Me.Label25m.TabIndex = 755
        Me.Label25m.Text = "25"
        Me.Label25m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24m
        '
        Me.Label24m.BackColor = System.Drawing.Color.Yellow
        Me.Label24m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24m.CausesValidation = False
        Me.Label24m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24m.ForeColor = System.Drawing.Color.Navy
        Me.Label24m.Location = New System.Drawing.Point(700, 343)
        Me.Label24m.Name = "Label24m"
        Me.Label24m.Size = New System.Drawing.Size(16, 12)
        Me.Label24m.TabIndex = 754
        Me.Label24m.Text = "24"
        Me.Label24m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23m
        '
        Me.Label23m.BackColor = System.Drawing.Color.Yellow
        Me.Label23m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23m.CausesValidation = False
        Me.Label23m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23m.ForeColor = System.Drawing.Color.Navy
        Me.Label23m.Location = New System.Drawing.Point(700, 296)
        Me.Label23m.Name = "Label23m"
        Me.Label23m.Size = New System.Drawing.Size(16, 12)
        Me.Label23m.TabIndex = 753
        Me.Label23m.Text = "23"
        Me.Label23m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22m
        '
        Me.Label22m.BackColor = System.Drawing.Color.Yellow
        Me.Label22m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22m.CausesValidation = False
        Me.Label22m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22m.ForeColor = System.Drawing.Color.Navy
        Me.Label22m.Location = New System.Drawing.Point(700, 249)
        Me.Label22m.Name = "Label22m"
        Me.Label22m.Size = New System.Drawing.Size(16, 12)
        Me.Label22m.TabIndex = 752
        Me.Label22m.Text = "22"
        Me.Label22m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21m
        '
        Me.Label21m.BackColor = System.Drawing.Color.Yellow
        Me.Label21m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21m.CausesValidation = False
        Me.Label21m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21m.ForeColor = System.Drawing.Color.Navy
        Me.Label21m.Location = New System.Drawing.Point(700, 203)
        Me.Label21m.Name = "Label21m"
        Me.Label21m.Size = New System.Drawing.Size(16, 12)
        Me.Label21m.TabIndex = 751
        Me.Label21m.Text = "21"
        Me.Label21m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20m
        '
        Me.Label20m.BackColor = System.Drawing.Color.Yellow
        Me.Label20m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20m.CausesValidation = False
        Me.Label20m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20m.ForeColor = System.Drawing.Color.Navy
        Me.Label20m.Location = New System.Drawing.Point(700, 157)
        Me.Label20m.Name = "Label20m"
        Me.Label20m.Size = New System.Drawing.Size(16, 12)
        Me.Label20m.TabIndex = 750
        Me.Label20m.Text = "20"
        Me.Label20m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19m
        '
        Me.Label19m.BackColor = System.Drawing.Color.Yellow
        Me.Label19m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19m.CausesValidation = False
        Me.Label19m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19m.ForeColor = System.Drawing.Color.Navy
        Me.Label19m.Location = New System.Drawing.Point(700, 111)
        Me.Label19m.Name = "Label19m"
        Me.Label19m.Size = New System.Drawing.Size(16, 12)
        Me.Label19m.TabIndex = 749
        Me.Label19m.Text = "19"
        Me.Label19m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18m
        '
        Me.Label18m.BackColor = System.Drawing.Color.Yellow
        Me.Label18m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18m.CausesValidation = False
        Me.Label18m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18m.ForeColor = System.Drawing.Color.Navy
        Me.Label18m.Location = New System.Drawing.Point(700, 67)
        Me.Label18m.Name = "Label18m"
        Me.Label18m.Size = New System.Drawing.Size(16, 12)
        Me.Label18m.TabIndex = 748
        Me.Label18m.Text = "18"
        Me.Label18m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16m
        '
        Me.Label16m.BackColor = System.Drawing.Color.Yellow
        Me.Label16m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16m.CausesValidation = False
        Me.Label16m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16m.ForeColor = System.Drawing.Color.Navy
        Me.Label16m.Location = New System.Drawing.Point(76, 716)
        Me.Label16m.Name = "Label16m"
        Me.Label16m.Size = New System.Drawing.Size(16, 12)
        Me.Label16m.TabIndex = 747
        Me.Label16m.Text = "16"
        Me.Label16m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15m
        '
        Me.Label15m.BackColor = System.Drawing.Color.Yellow
        Me.Label15m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15m.CausesValidation = False
        Me.Label15m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15m.ForeColor = System.Drawing.Color.Navy
        Me.Label15m.Location = New System.Drawing.Point(76, 666)
        Me.Label15m.Name = "Label15m"
        Me.Label15m.Size = New System.Drawing.Size(16, 12)
        Me.Label15m.TabIndex = 746
        Me.Label15m.Text = "15"
        Me.Label15m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14m
        '
        Me.Label14m.BackColor = System.Drawing.Color.Yellow
        Me.Label14m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14m.CausesValidation = False
        Me.Label14m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14m.ForeColor = System.Drawing.Color.Navy
        Me.Label14m.Location = New System.Drawing.Point(76, 619)
        Me.Label14m.Name = "Label14m"
        Me.Label14m.Size = New System.Drawing.Size(16, 12)
        Me.Label14m.TabIndex = 745
        Me.Label14m.Text = "14"
        Me.Label14m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13m
        '
        Me.Label13m.BackColor = System.Drawing.Color.Yellow
        Me.Label13m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13m.CausesValidation = False
        Me.Label13m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13m.ForeColor = System.Drawing.Color.Navy
        Me.Label13m.Location = New System.Drawing.Point(76, 572)
        Me.Label13m.Name = "Label13m"
        Me.Label13m.Size = New System.Drawing.Size(16, 12)
        Me.Label13m.TabIndex = 744
        Me.Label13m.Text = "13"
        Me.Label13m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12m
        '
        Me.Label12m.BackColor = System.Drawing.Color.Yellow
        Me.Label12m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12m.CausesValidation = False
        Me.Label12m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12m.ForeColor = System.Drawing.Color.Navy
        Me.Label12m.Location = New System.Drawing.Point(76, 526)
        Me.Label12m.Name = "Label12m"
        Me.Label12m.Size = New System.Drawing.Size(16, 12)
        Me.Label12m.TabIndex = 743
        Me.Label12m.Text = "12"
        Me.Label12m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11m
        '
        Me.Label11m.BackColor = System.Drawing.Color.Yellow
        Me.Label11m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11m.CausesValidation = False
        Me.Label11m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11m.ForeColor = System.Drawing.Color.Navy
        Me.Label11m.Location = New System.Drawing.Point(76, 479)
        Me.Label11m.Name = "Label11m"
        Me.Label11m.Size = New System.Drawing.Size(16, 12)
        Me.Label11m.TabIndex = 742
        Me.Label11m.Text = "11"
        Me.Label11m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10m
        '
        Me.Label10m.BackColor = System.Drawing.Color.Yellow
        Me.Label10m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10m.CausesValidation = False
        Me.Label10m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10m.ForeColor = System.Drawing.Color.Navy
        Me.Label10m.Location = New System.Drawing.Point(76, 433)
        Me.Label10m.Name = "Label10m"
        Me.Label10m.Size = New System.Drawing.Size(16, 12)
        Me.Label10m.TabIndex = 741
        Me.Label10m.Text = "10"
        Me.Label10m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9m
        '
        Me.Label9m.BackColor = System.Drawing.Color.Yellow
        Me.Label9m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9m.CausesValidation = False
        Me.Label9m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9m.ForeColor = System.Drawing.Color.Navy
        Me.Label9m.Location = New System.Drawing.Point(76, 387)
        Me.Label9m.Name = "Label9m"
        Me.Label9m.Size = New System.Drawing.Size(16, 12)
        Me.Label9m.TabIndex = 740
        Me.Label9m.Text = "9"
        Me.Label9m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8m
        '
        Me.Label8m.BackColor = System.Drawing.Color.Yellow
        Me.Label8m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8m.CausesValidation = False
        Me.Label8m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8m.ForeColor = System.Drawing.Color.Navy
        Me.Label8m.Location = New System.Drawing.Point(76, 342)
        Me.Label8m.Name = "Label8m"
        Me.Label8m.Size = New System.Drawing.Size(16, 12)
        Me.Label8m.TabIndex = 739
        Me.Label8m.Text = "8"
        Me.Label8m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7m
        '
        Me.Label7m.BackColor = System.Drawing.Color.Yellow
        Me.Label7m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7m.CausesValidation = False
        Me.Label7m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7m.ForeColor = System.Drawing.Color.Navy
        Me.Label7m.Location = New System.Drawing.Point(76, 295)
        Me.Label7m.Name = "Label7m"
        Me.Label7m.Size = New System.Drawing.Size(16, 12)
        Me.Label7m.TabIndex = 738
        Me.Label7m.Text = "7"
        Me.Label7m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6m
        '
        Me.Label6m.BackColor = System.Drawing.Color.Yellow
        Me.Label6m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6m.CausesValidation = False
        Me.Label6m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6m.ForeColor = System.Drawing.Color.Navy
        Me.Label6m.Location = New System.Drawing.Point(76, 250)
        Me.Label6m.Name = "Label6m"
        Me.Label6m.Size = New System.Drawing.Size(16, 12)
        Me.Label6m.TabIndex = 737
        Me.Label6m.Text = "6"
        Me.Label6m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5m
        '
        Me.Label5m.BackColor = System.Drawing.Color.Yellow
        Me.Label5m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5m.CausesValidation = False
        Me.Label5m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5m.ForeColor = System.Drawing.Color.Navy
        Me.Label5m.Location = New System.Drawing.Point(76, 203)
        Me.Label5m.Name = "Label5m"
        Me.Label5m.Size = New System.Drawing.Size(16, 12)
        Me.Label5m.TabIndex = 736
        Me.Label5m.Text = "5"
        Me.Label5m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4m
        '
        Me.Label4m.BackColor = System.Drawing.Color.Yellow
        Me.Label4m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4m.CausesValidation = False
        Me.Label4m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4m.ForeColor = System.Drawing.Color.Navy
        Me.Label4m.Location = New System.Drawing.Point(76, 159)
        Me.Label4m.Name = "Label4m"
        Me.Label4m.Size = New System.Drawing.Size(16, 12)
        Me.Label4m.TabIndex = 735
        Me.Label4m.Text = "4"
        Me.Label4m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3m
        '
        Me.Label3m.BackColor = System.Drawing.Color.Yellow
        Me.Label3m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3m.CausesValidation = False
        Me.Label3m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3m.ForeColor = System.Drawing.Color.Navy
        Me.Label3m.Location = New System.Drawing.Point(76, 111)
        Me.Label3m.Name = "Label3m"
        Me.Label3m.Size = New System.Drawing.Size(16, 12)
        Me.Label3m.TabIndex = 734
        Me.Label3m.Text = "3"
        Me.Label3m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2m
        '
        Me.Label2m.BackColor = System.Drawing.Color.Yellow
        Me.Label2m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2m.CausesValidation = False
        Me.Label2m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2m.ForeColor = System.Drawing.Color.Navy
        Me.Label2m.Location = New System.Drawing.Point(76, 67)
        Me.Label2m.Name = "Label2m"
        Me.Label2m.Size = New System.Drawing.Size(16, 12)
        Me.Label2m.TabIndex = 733
        Me.Label2m.Text = "2"
        Me.Label2m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1m
        '
        Me.Label1m.BackColor = System.Drawing.Color.Yellow
        Me.Label1m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1m.CausesValidation = False
        Me.Label1m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1m.ForeColor = System.Drawing.Color.Navy
        Me.Label1m.Location = New System.Drawing.Point(76, 19)
        Me.Label1m.Name = "Label1m"
        Me.Label1m.Size = New System.Drawing.Size(16, 12)
        Me.Label1m.TabIndex = 732
        Me.Label1m.Text = "1"
        Me.Label1m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox190.CausesValidation = False
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.Location = New System.Drawing.Point(364, 425)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox190.Size = New System.Drawing.Size(64, 8)
        Me.TextBox190.TabIndex = 731
        Me.TextBox190.Tag = "%"
        Me.TextBox190.Text = "TextBox190"
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.White
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox176.CausesValidation = False
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(76, 91)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox176.Size = New System.Drawing.Size(64, 8)
        Me.TextBox176.TabIndex = 717
        Me.TextBox176.Tag = "%"
        Me.TextBox176.Text = "TextBox176"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox127.CausesValidation = False
        Me.TextBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(292, 409)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(208, 15)
        Me.TextBox127.TabIndex = 668
        Me.TextBox127.Text = "TextBox127"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.Pink
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox126.CausesValidation = False
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(404, 365)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(160, 15)
        Me.TextBox126.TabIndex = 667
        Me.TextBox126.Text = "TextBox126"
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.Pink
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox125.CausesValidation = False
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(229, 365)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(160, 15)
        Me.TextBox125.TabIndex = 666
        Me.TextBox125.Text = "TextBox125"
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox124.CausesValidation = False
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(444, 547)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(160, 15)
        Me.TextBox124.TabIndex = 665
        Me.TextBox124.Text = "TextBox124"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox123.CausesValidation = False
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(444, 180)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(160, 15)
        Me.TextBox123.TabIndex = 664
        Me.TextBox123.Text = "TextBox123"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox122.CausesValidation = False
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(188, 548)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(160, 15)
        Me.TextBox122.TabIndex = 663
        Me.TextBox122.Text = "TextBox122"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox121.CausesValidation = False
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(188, 179)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(160, 15)
        Me.TextBox121.TabIndex = 662
        Me.TextBox121.Text = "TextBox121"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.White
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox120.CausesValidation = False
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(476, 640)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(160, 15)
        Me.TextBox120.TabIndex = 661
        Me.TextBox120.Text = "TextBox120"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox119.CausesValidation = False
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(476, 456)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(160, 15)
        Me.TextBox119.TabIndex = 660
        Me.TextBox119.Text = "TextBox119"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox118.CausesValidation = False
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(476, 272)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(160, 15)
        Me.TextBox118.TabIndex = 659
        Me.TextBox118.Text = "TextBox118"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox117.CausesValidation = False
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(476, 89)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(160, 15)
        Me.TextBox117.TabIndex = 658
        Me.TextBox117.Text = "TextBox117"
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox116.CausesValidation = False
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(156, 641)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(160, 15)
        Me.TextBox116.TabIndex = 657
        Me.TextBox116.Text = "TextBox116"
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.White
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox115.CausesValidation = False
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(156, 456)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(160, 15)
        Me.TextBox115.TabIndex = 656
        Me.TextBox115.Text = "TextBox115"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox114.CausesValidation = False
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(156, 273)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(160, 15)
        Me.TextBox114.TabIndex = 655
        Me.TextBox114.Text = "TextBox114"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.CausesValidation = False
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(156, 89)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(160, 15)
        Me.TextBox113.TabIndex = 654
        Me.TextBox113.Text = "TextBox113"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox112.CausesValidation = False
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(508, 689)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(160, 15)
        Me.TextBox112.TabIndex = 653
        Me.TextBox112.Text = "TextBox112"
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox111.CausesValidation = False
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(508, 594)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(160, 15)
        Me.TextBox111.TabIndex = 652
        Me.TextBox111.Text = "TextBox111"
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox110.CausesValidation = False
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(508, 502)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(160, 15)
        Me.TextBox110.TabIndex = 651
        Me.TextBox110.Text = "TextBox110"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox109.CausesValidation = False
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(508, 410)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(160, 15)
        Me.TextBox109.TabIndex = 650
        Me.TextBox109.Text = "TextBox109"
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox108.CausesValidation = False
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(508, 318)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(160, 15)
        Me.TextBox108.TabIndex = 649
        Me.TextBox108.Text = "TextBox108"
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.CausesValidation = False
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(508, 226)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(160, 15)
        Me.TextBox107.TabIndex = 648
        Me.TextBox107.Text = "TextBox107"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.CausesValidation = False
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(508, 134)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(160, 15)
        Me.TextBox106.TabIndex = 647
        Me.TextBox106.Text = "TextBox106"
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.CausesValidation = False
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(508, 42)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(160, 15)
        Me.TextBox105.TabIndex = 646
        Me.TextBox105.Text = "TextBox105"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.CausesValidation = False
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(124, 691)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(143, 15)
        Me.TextBox104.TabIndex = 645
        Me.TextBox104.Text = "TextBox104"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.CausesValidation = False
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(124, 595)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(160, 15)
        Me.TextBox103.TabIndex = 644
        Me.TextBox103.Text = "TextBox103"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.CausesValidation = False
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(124, 503)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(160, 15)
        Me.TextBox102.TabIndex = 643
        Me.TextBox102.Text = "TextBox102"
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.CausesValidation = False
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(124, 411)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(160, 15)
        Me.TextBox101.TabIndex = 642
        Me.TextBox101.Text = "TextBox101"
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox100.CausesValidation = False
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(124, 319)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(160, 15)
        Me.TextBox100.TabIndex = 641
        Me.TextBox100.Text = "TextBox100"
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox99.CausesValidation = False
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(124, 227)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(160, 15)
        Me.TextBox99.TabIndex = 640
        Me.TextBox99.Text = "TextBox99"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox98.CausesValidation = False
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(124, 135)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(160, 15)
        Me.TextBox98.TabIndex = 639
        Me.TextBox98.Text = "TextBox98"
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox97.CausesValidation = False
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(124, 43)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(160, 15)
        Me.TextBox97.TabIndex = 638
        Me.TextBox97.Text = "TextBox97"
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.White
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox64.CausesValidation = False
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(620, 728)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(160, 15)
        Me.TextBox64.TabIndex = 605
        Me.TextBox64.Text = "TextBox64"
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.White
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.CausesValidation = False
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(620, 702)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(160, 15)
        Me.TextBox63.TabIndex = 604
        Me.TextBox63.Text = "TextBox63"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.White
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox62.CausesValidation = False
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(620, 677)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(160, 15)
        Me.TextBox62.TabIndex = 603
        Me.TextBox62.Text = "TextBox62"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.White
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.CausesValidation = False
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(620, 652)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(160, 15)
        Me.TextBox61.TabIndex = 602
        Me.TextBox61.Text = "TextBox61"
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.White
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.CausesValidation = False
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(620, 629)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(160, 15)
        Me.TextBox60.TabIndex = 601
        Me.TextBox60.Text = "TextBox60"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.White
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox59.CausesValidation = False
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(620, 606)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(160, 15)
        Me.TextBox59.TabIndex = 600
        Me.TextBox59.Text = "TextBox59"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.White
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox58.CausesValidation = False
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(620, 582)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(160, 15)
        Me.TextBox58.TabIndex = 599
        Me.TextBox58.Text = "TextBox58"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.White
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox57.CausesValidation = False
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(620, 559)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(160, 15)
        Me.TextBox57.TabIndex = 598
        Me.TextBox57.Text = "TextBox57"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.White
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox56.CausesValidation = False
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(620, 537)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(160, 15)
        Me.TextBox56.TabIndex = 597
        Me.TextBox56.Text = "TextBox56"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.White
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.CausesValidation = False
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(620, 514)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(160, 15)
        Me.TextBox55.TabIndex = 596
        Me.TextBox55.Text = "TextBox55"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.White
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.CausesValidation = False
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(620, 490)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(160, 15)
        Me.TextBox54.TabIndex = 595
        Me.TextBox54.Text = "TextBox54"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.White
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.CausesValidation = False
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(620, 467)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(160, 15)
        Me.TextBox53.TabIndex = 594
        Me.TextBox53.Text = "TextBox53"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.White
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox52.CausesValidation = False
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(620, 444)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(160, 15)
        Me.TextBox52.TabIndex = 593
        Me.TextBox52.Text = "TextBox52"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.White
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.CausesValidation = False
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(620, 422)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(160, 15)
        Me.TextBox51.TabIndex = 592
        Me.TextBox51.Text = "TextBox51"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.CausesValidation = False
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(620, 398)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(160, 15)
        Me.TextBox50.TabIndex = 591
        Me.TextBox50.Text = "TextBox50"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.White
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.CausesValidation = False
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(620, 376)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(160, 15)
        Me.TextBox49.TabIndex = 590
        Me.TextBox49.Text = "TextBox49"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.CausesValidation = False
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(620, 354)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(160, 15)
        Me.TextBox48.TabIndex = 589
        Me.TextBox48.Text = "TextBox48"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.CausesValidation = False
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(620, 330)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(160, 15)
        Me.TextBox47.TabIndex = 588
        Me.TextBox47.Text = "TextBox47"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.CausesValidation = False
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(620, 306)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(160, 15)
        Me.TextBox46.TabIndex = 587
        Me.TextBox46.Text = "TextBox46"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.CausesValidation = False
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(620, 283)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(160, 15)
        Me.TextBox45.TabIndex = 586
        Me.TextBox45.Text = "TextBox45"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox44.CausesValidation = False
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(620, 260)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(160, 15)
        Me.TextBox44.TabIndex = 585
        Me.TextBox44.Text = "TextBox44"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox43.CausesValidation = False
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(620, 238)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(160, 15)
        Me.TextBox43.TabIndex = 584
        Me.TextBox43.Text = "TextBox43"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.CausesValidation = False
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(620, 214)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(160, 15)
        Me.TextBox42.TabIndex = 583
        Me.TextBox42.Text = "TextBox42"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.CausesValidation = False
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(620, 192)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(160, 15)
        Me.TextBox41.TabIndex = 582
        Me.TextBox41.Text = "TextBox41"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.White
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.CausesValidation = False
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(620, 168)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(160, 15)
        Me.TextBox40.TabIndex = 581
        Me.TextBox40.Text = "TextBox40"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.White
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.CausesValidation = False
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(620, 146)
    End Sub

End Class
