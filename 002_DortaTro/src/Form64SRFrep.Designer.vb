' Plain layout written for the build: the controls that this form's code and callers use.
Partial Class Form64SRFrep
    Friend WithEvents ButtonTableau As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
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
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ButtonTableau = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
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
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(114, 41)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 12)
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label63.Text = "63"
        Me.Label63.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label63.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(114, 85)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 12)
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label64.Text = "64"
        Me.Label64.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label64.TabIndex = 2
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(244, 79)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(14, 12)
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label65.Text = "65"
        Me.Label65.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label65.TabIndex = 3
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(244, 112)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(14, 12)
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label66.Text = "66"
        Me.Label66.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label66.TabIndex = 4
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(374, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(14, 12)
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label67.Text = "67"
        Me.Label67.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label67.TabIndex = 5
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(374, 148)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(14, 12)
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label68.Text = "68"
        Me.Label68.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label68.TabIndex = 6
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(504, 163)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(14, 12)
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label69.Text = "69"
        Me.Label69.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label69.TabIndex = 7
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(504, 188)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(14, 12)
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label70.Text = "70"
        Me.Label70.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label70.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 12)
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.TabIndex = 9
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(4, 52)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 12)
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(4, 74)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(110, 12)
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.TabIndex = 11
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(4, 96)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 12)
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.TabIndex = 12
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(134, 41)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(110, 12)
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.TabIndex = 13
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(4, 118)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 12)
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.TabIndex = 14
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(134, 85)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(110, 12)
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.TabIndex = 15
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(4, 140)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(110, 12)
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.TabIndex = 16
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(264, 79)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(110, 12)
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.TabIndex = 17
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(4, 162)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(110, 12)
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.TabIndex = 18
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(264, 112)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(110, 12)
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.TabIndex = 19
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(4, 184)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(110, 12)
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.TabIndex = 20
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(394, 120)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(110, 12)
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.TabIndex = 21
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(4, 206)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(110, 12)
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.TabIndex = 22
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(394, 148)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(110, 12)
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.TabIndex = 23
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(4, 228)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(110, 12)
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.TabIndex = 24
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(524, 163)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(110, 12)
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.TabIndex = 25
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(524, 188)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(110, 12)
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.TabIndex = 26
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(154, 54)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(70, 10)
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.TabIndex = 27
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(154, 98)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(70, 10)
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.TabIndex = 28
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(284, 92)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(70, 10)
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.TabIndex = 29
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(284, 125)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(70, 10)
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.TabIndex = 30
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(414, 133)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(70, 10)
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.TabIndex = 31
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(414, 161)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(70, 10)
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.TabIndex = 32
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(544, 176)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(70, 10)
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.TabIndex = 33
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(544, 201)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(70, 10)
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.TabIndex = 34
        '
        'Form64SRFrep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.KeyPreview = True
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
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.ButtonTableau)
        Me.Name = "Form64SRFrep"
        'Maximisée dès le départ, comme AjusteAffichageTabs la met : Mono se bloque sur un Show() dans Load quand l'état change après un Hide().
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Text = "Form64SRFrep"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
