' Plain layout written for the build: the controls that this form's code and callers use.
Partial Class Form64DRFrep
    Friend WithEvents ButtonTableau As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ButtonTableau = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ButtonTableau
        '
        Me.ButtonTableau.Location = New System.Drawing.Point(760, 30)
        Me.ButtonTableau.Name = "ButtonTableau"
        Me.ButtonTableau.Size = New System.Drawing.Size(40, 40)
        Me.ButtonTableau.Text = "ButtonTableau"
        Me.ButtonTableau.TabIndex = 0
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(114, 41)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(14, 12)
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label61.Text = "61"
        Me.Label61.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label61.TabIndex = 1
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(114, 85)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(14, 12)
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label62.Text = "62"
        Me.Label62.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label62.TabIndex = 2
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(114, 129)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 12)
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label63.Text = "63"
        Me.Label63.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label63.TabIndex = 3
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(114, 173)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 12)
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label64.Text = "64"
        Me.Label64.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label64.TabIndex = 4
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(244, 123)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(14, 12)
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label65.Text = "65"
        Me.Label65.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label65.TabIndex = 5
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(244, 156)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(14, 12)
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label66.Text = "66"
        Me.Label66.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label66.TabIndex = 6
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(244, 189)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(14, 12)
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label67.Text = "67"
        Me.Label67.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label67.TabIndex = 7
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(244, 222)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(14, 12)
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label68.Text = "68"
        Me.Label68.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label68.TabIndex = 8
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(374, 208)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(14, 12)
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label69.Text = "69"
        Me.Label69.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label69.TabIndex = 9
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(374, 236)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(14, 12)
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label70.Text = "70"
        Me.Label70.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label70.TabIndex = 10
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(374, 263)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(14, 12)
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label71.Text = "71"
        Me.Label71.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label71.TabIndex = 11
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(374, 291)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(14, 12)
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label72.Text = "72"
        Me.Label72.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label72.TabIndex = 12
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(504, 222)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(14, 12)
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label73.Text = "73"
        Me.Label73.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label73.TabIndex = 13
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(504, 277)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(14, 12)
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label74.Text = "74"
        Me.Label74.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label74.TabIndex = 14
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(634, 329)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(14, 12)
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label77.Text = "77"
        Me.Label77.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label77.TabIndex = 15
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(634, 313)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(14, 12)
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label78.Text = "78"
        Me.Label78.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label78.TabIndex = 16
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 12)
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.TabIndex = 17
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(4, 52)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 12)
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.TabIndex = 18
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(4, 74)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(110, 12)
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.TabIndex = 19
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(4, 96)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 12)
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.TabIndex = 20
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(4, 118)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(110, 12)
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.TabIndex = 21
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(4, 140)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 12)
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.TabIndex = 22
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(4, 162)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(110, 12)
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.TabIndex = 23
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(4, 184)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(110, 12)
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.TabIndex = 24
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(134, 41)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(110, 12)
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.TabIndex = 25
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(4, 206)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(110, 12)
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.TabIndex = 26
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(134, 85)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(110, 12)
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.TabIndex = 27
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(4, 228)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(110, 12)
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.TabIndex = 28
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(134, 129)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(110, 12)
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.TabIndex = 29
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(4, 250)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(110, 12)
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.TabIndex = 30
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(134, 173)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(110, 12)
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.TabIndex = 31
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(4, 272)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(110, 12)
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.TabIndex = 32
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(264, 123)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(110, 12)
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.TabIndex = 33
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(4, 294)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(110, 12)
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.TabIndex = 34
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(264, 156)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(110, 12)
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.TabIndex = 35
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(4, 316)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(110, 12)
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.TabIndex = 36
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(264, 189)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(110, 12)
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.TabIndex = 37
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(4, 338)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(110, 12)
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.TabIndex = 38
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(264, 222)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(110, 12)
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.TabIndex = 39
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(4, 360)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(110, 12)
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.TabIndex = 40
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(394, 208)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(110, 12)
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.TabIndex = 41
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(394, 236)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(110, 12)
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.TabIndex = 42
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(394, 263)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(110, 12)
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.TabIndex = 43
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(394, 291)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(110, 12)
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.TabIndex = 44
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(524, 222)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(110, 12)
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.TabIndex = 45
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(4, 404)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(110, 12)
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.TabIndex = 46
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(524, 277)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(110, 12)
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.TabIndex = 47
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(4, 382)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(110, 12)
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.TabIndex = 48
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(654, 313)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(110, 12)
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.TabIndex = 49
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(654, 329)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(110, 12)
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.TabIndex = 50
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(154, 54)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(70, 10)
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.TabIndex = 51
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(154, 98)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(70, 10)
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.TabIndex = 52
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(154, 142)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(70, 10)
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.TabIndex = 53
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(154, 186)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(70, 10)
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.TabIndex = 54
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(284, 136)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(70, 10)
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.TabIndex = 55
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(284, 169)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(70, 10)
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.TabIndex = 56
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(284, 202)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(70, 10)
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.TabIndex = 57
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(284, 235)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(70, 10)
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.TabIndex = 58
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(414, 221)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(70, 10)
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.TabIndex = 59
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(414, 249)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(70, 10)
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.TabIndex = 60
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(414, 276)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(70, 10)
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.TabIndex = 61
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(414, 304)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(70, 10)
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.TabIndex = 62
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(544, 235)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(70, 10)
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.TabIndex = 63
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(544, 290)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(70, 10)
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.TabIndex = 64
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(674, 326)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(70, 10)
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.TabIndex = 65
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(674, 342)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(70, 10)
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.TabIndex = 66
        '
        'Form64DRFrep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.KeyPreview = True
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
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.ButtonTableau)
        Me.Name = "Form64DRFrep"
        'Maximisée dès le départ, comme AjusteAffichageTabs la met : Mono se bloque sur un Show() dans Load quand l'état change après un Hide().
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Text = "Form64DRFrep"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
