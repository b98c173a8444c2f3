Partial Class FormTABINT128A
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'TextBox192
        '
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(188, 691)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(28, 17)
        Me.TextBox192.TabIndex = 721
        Me.TextBox192.Tag = "Big47"
        Me.TextBox192.Text = "192"
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.White
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(188, 676)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(28, 17)
        Me.TextBox191.TabIndex = 720
        Me.TextBox191.Tag = "Big46"
        Me.TextBox191.Text = "191"
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.White
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.Location = New System.Drawing.Point(188, 661)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(28, 17)
        Me.TextBox190.TabIndex = 719
        Me.TextBox190.Tag = "Big45"
        Me.TextBox190.Text = "190"
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.Location = New System.Drawing.Point(188, 646)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(28, 17)
        Me.TextBox189.TabIndex = 718
        Me.TextBox189.Tag = "Big44"
        Me.TextBox189.Text = "189"
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.Location = New System.Drawing.Point(188, 631)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(28, 17)
        Me.TextBox188.TabIndex = 717
        Me.TextBox188.Tag = "Big43"
        Me.TextBox188.Text = "188"
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.White
        Me.TextBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.Location = New System.Drawing.Point(188, 616)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(28, 17)
        Me.TextBox187.TabIndex = 716
        Me.TextBox187.Tag = "Big42"
        Me.TextBox187.Text = "187"
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.White
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.Location = New System.Drawing.Point(188, 601)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(28, 17)
        Me.TextBox186.TabIndex = 715
        Me.TextBox186.Tag = "Big41"
        Me.TextBox186.Text = "186"
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.Location = New System.Drawing.Point(188, 586)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(28, 17)
        Me.TextBox185.TabIndex = 714
        Me.TextBox185.Tag = "Big40"
        Me.TextBox185.Text = "185"
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox184.Location = New System.Drawing.Point(188, 571)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(28, 17)
        Me.TextBox184.TabIndex = 713
        Me.TextBox184.Tag = "Big39"
        Me.TextBox184.Text = "184"
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.White
        Me.TextBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.Location = New System.Drawing.Point(188, 556)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(28, 17)
        Me.TextBox183.TabIndex = 712
        Me.TextBox183.Tag = "Big38"
        Me.TextBox183.Text = "183"
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.White
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.Location = New System.Drawing.Point(188, 541)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(28, 17)
        Me.TextBox182.TabIndex = 711
        Me.TextBox182.Tag = "Big37"
        Me.TextBox182.Text = "182"
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(188, 526)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(28, 17)
        Me.TextBox181.TabIndex = 710
        Me.TextBox181.Tag = "Big36"
        Me.TextBox181.Text = "181"
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(188, 511)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(28, 17)
        Me.TextBox180.TabIndex = 709
        Me.TextBox180.Tag = "Big35"
        Me.TextBox180.Text = "180"
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.White
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(188, 496)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(28, 17)
        Me.TextBox179.TabIndex = 708
        Me.TextBox179.Tag = "Big34"
        Me.TextBox179.Text = "179"
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.White
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(188, 481)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(28, 17)
        Me.TextBox178.TabIndex = 707
        Me.TextBox178.Tag = "Big33"
        Me.TextBox178.Text = "178"
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(188, 465)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(28, 17)
        Me.TextBox177.TabIndex = 706
        Me.TextBox177.Tag = "Big32"
        Me.TextBox177.Text = "177"
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(188, 450)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(28, 17)
        Me.TextBox176.TabIndex = 705
        Me.TextBox176.Tag = "Big31"
        Me.TextBox176.Text = "176"
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.White
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(188, 435)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(28, 17)
        Me.TextBox175.TabIndex = 704
        Me.TextBox175.Tag = "Big30"
        Me.TextBox175.Text = "175"
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.White
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(188, 420)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(28, 17)
        Me.TextBox174.TabIndex = 703
        Me.TextBox174.Tag = "Big29"
        Me.TextBox174.Text = "174"
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(188, 405)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(28, 17)
        Me.TextBox173.TabIndex = 702
        Me.TextBox173.Tag = "Big28"
        Me.TextBox173.Text = "173"
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(188, 390)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(28, 17)
        Me.TextBox172.TabIndex = 701
        Me.TextBox172.Tag = "Big27"
        Me.TextBox172.Text = "172"
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.White
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(188, 375)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(28, 17)
        Me.TextBox171.TabIndex = 700
        Me.TextBox171.Tag = "Big26"
        Me.TextBox171.Text = "171"
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.White
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.Location = New System.Drawing.Point(188, 360)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(28, 17)
        Me.TextBox170.TabIndex = 699
        Me.TextBox170.Tag = "Big25"
        Me.TextBox170.Text = "170"
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.Location = New System.Drawing.Point(188, 345)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(28, 17)
        Me.TextBox169.TabIndex = 698
        Me.TextBox169.Tag = "Big24"
        Me.TextBox169.Text = "169"
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(188, 330)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(28, 17)
        Me.TextBox168.TabIndex = 697
        Me.TextBox168.Tag = "Big23"
        Me.TextBox168.Text = "168"
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.White
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(188, 315)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(28, 17)
        Me.TextBox167.TabIndex = 696
        Me.TextBox167.Tag = "Big22"
        Me.TextBox167.Text = "167"
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.White
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(188, 300)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(28, 17)
        Me.TextBox166.TabIndex = 695
        Me.TextBox166.Tag = "Big21"
        Me.TextBox166.Text = "166"
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(188, 285)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(28, 17)
        Me.TextBox165.TabIndex = 694
        Me.TextBox165.Tag = "Big20"
        Me.TextBox165.Text = "165"
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(188, 270)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(28, 17)
        Me.TextBox164.TabIndex = 693
        Me.TextBox164.Tag = "Big19"
        Me.TextBox164.Text = "164"
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.White
        Me.TextBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(188, 255)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(28, 17)
        Me.TextBox163.TabIndex = 692
        Me.TextBox163.Tag = "Big18"
        Me.TextBox163.Text = "163"
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.White
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(188, 240)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(28, 17)
        Me.TextBox162.TabIndex = 691
        Me.TextBox162.Tag = "Big17"
        Me.TextBox162.Text = "162"
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(188, 225)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(28, 17)
        Me.TextBox161.TabIndex = 690
        Me.TextBox161.Tag = "Big16"
        Me.TextBox161.Text = "161"
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(188, 210)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(28, 17)
        Me.TextBox160.TabIndex = 689
        Me.TextBox160.Tag = "Big15"
        Me.TextBox160.Text = "160"
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.White
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(188, 195)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(28, 17)
        Me.TextBox159.TabIndex = 688
        Me.TextBox159.Tag = "Big14"
        Me.TextBox159.Text = "159"
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.White
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(188, 180)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(28, 17)
        Me.TextBox158.TabIndex = 687
        Me.TextBox158.Tag = "Big13"
        Me.TextBox158.Text = "158"
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(188, 165)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(28, 17)
        Me.TextBox157.TabIndex = 686
        Me.TextBox157.Tag = "Big12"
        Me.TextBox157.Text = "157"
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(188, 150)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(28, 17)
        Me.TextBox156.TabIndex = 685
        Me.TextBox156.Tag = "Big11"
        Me.TextBox156.Text = "156"
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.White
        Me.TextBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(188, 135)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(28, 17)
        Me.TextBox155.TabIndex = 684
        Me.TextBox155.Tag = "Big10"
        Me.TextBox155.Text = "155"
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.White
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(188, 120)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(28, 17)
        Me.TextBox154.TabIndex = 683
        Me.TextBox154.Tag = "Big9"
        Me.TextBox154.Text = "154"
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(188, 105)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(28, 17)
        Me.TextBox153.TabIndex = 682
        Me.TextBox153.Tag = "Big8"
        Me.TextBox153.Text = "153"
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(188, 90)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(28, 17)
        Me.TextBox152.TabIndex = 681
        Me.TextBox152.Tag = "Big7"
        Me.TextBox152.Text = "152"
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.White
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(188, 75)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(28, 17)
        Me.TextBox151.TabIndex = 680
        Me.TextBox151.Tag = "Big6"
        Me.TextBox151.Text = "151"
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.White
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(188, 60)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(28, 17)
        Me.TextBox150.TabIndex = 679
        Me.TextBox150.Tag = "Big5"
        Me.TextBox150.Text = "150"
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(188, 45)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(28, 17)
        Me.TextBox149.TabIndex = 678
        Me.TextBox149.Tag = "Big4"
        Me.TextBox149.Text = "149"
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(188, 30)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(28, 17)
        Me.TextBox148.TabIndex = 677
        Me.TextBox148.Tag = "Big3"
        Me.TextBox148.Text = "148"
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.White
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(188, 15)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(28, 17)
        Me.TextBox147.TabIndex = 676
        Me.TextBox147.TabStop = False
        Me.TextBox147.Tag = "Big2"
        Me.TextBox147.Text = "147"
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.White
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(188, 0)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(28, 17)
        Me.TextBox146.TabIndex = 675
        Me.TextBox146.Tag = "Big1"
        Me.TextBox146.Text = "146"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.White
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(607, 716)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(182, 17)
        Me.TextBox126.TabIndex = 665
        Me.TextBox126.Tag = "Big179"
        Me.TextBox126.Text = "TextBox126"
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.White
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(607, 233)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(182, 17)
        Me.TextBox125.TabIndex = 664
        Me.TextBox125.Tag = "Big178"
        Me.TextBox125.Text = "TextBox125"
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.White
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(541, 836)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(182, 17)
        Me.TextBox124.TabIndex = 663
        Me.TextBox124.Tag = "Big124"
        Me.TextBox124.Text = "TextBox124"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.White
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(541, 595)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(182, 17)
        Me.TextBox123.TabIndex = 662
        Me.TextBox123.Tag = "Big123"
        Me.TextBox123.Text = "TextBox123"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.White
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(541, 354)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(182, 17)
        Me.TextBox122.TabIndex = 661
        Me.TextBox122.Tag = "Big122"
        Me.TextBox122.Text = "TextBox122"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.White
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(541, 113)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(182, 17)
        Me.TextBox121.TabIndex = 660
        Me.TextBox121.Tag = "Big121"
        Me.TextBox121.Text = "TextBox121"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.White
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(469, 893)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(182, 17)
        Me.TextBox120.TabIndex = 659
        Me.TextBox120.Tag = "Big120"
        Me.TextBox120.Text = "TextBox120"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(469, 775)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(182, 17)
        Me.TextBox119.TabIndex = 658
        Me.TextBox119.Tag = "Big119"
        Me.TextBox119.Text = "TextBox119"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(469, 653)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(182, 17)
        Me.TextBox118.TabIndex = 657
        Me.TextBox118.Tag = "Big118"
        Me.TextBox118.Text = "TextBox118"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(469, 535)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(182, 17)
        Me.TextBox117.TabIndex = 656
        Me.TextBox117.Tag = "Big117"
        Me.TextBox117.Text = "TextBox117"
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(469, 414)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(182, 17)
        Me.TextBox116.TabIndex = 655
        Me.TextBox116.Tag = "Big116"
        Me.TextBox116.Text = "TextBox116"
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.White
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(469, 293)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(182, 17)
        Me.TextBox115.TabIndex = 654
        Me.TextBox115.Tag = "Big115"
        Me.TextBox115.Text = "TextBox115"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(469, 173)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(182, 17)
        Me.TextBox114.TabIndex = 653
        Me.TextBox114.Tag = "Big114"
        Me.TextBox114.Text = "TextBox114"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(469, 52)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(182, 17)
        Me.TextBox113.TabIndex = 652
        Me.TextBox113.Tag = "Big113"
        Me.TextBox113.Text = "TextBox113"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.White
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(364, 924)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(182, 17)
        Me.TextBox112.TabIndex = 651
        Me.TextBox112.Tag = "Big112"
        Me.TextBox112.Text = "TextBox112"
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.White
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(364, 863)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(182, 17)
        Me.TextBox111.TabIndex = 650
        Me.TextBox111.Tag = "Big111"
        Me.TextBox111.Text = "TextBox111"
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.White
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(364, 804)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(182, 17)
        Me.TextBox110.TabIndex = 649
        Me.TextBox110.Tag = "Big110"
        Me.TextBox110.Text = "TextBox110"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.White
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(364, 744)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(182, 17)
        Me.TextBox109.TabIndex = 648
        Me.TextBox109.Tag = "Big109"
        Me.TextBox109.Text = "TextBox109"
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.White
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(364, 683)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(182, 17)
        Me.TextBox108.TabIndex = 647
        Me.TextBox108.Tag = "Big108"
        Me.TextBox108.Text = "TextBox108"
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.White
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(364, 624)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(182, 17)
        Me.TextBox107.TabIndex = 646
        Me.TextBox107.Tag = "Big107"
        Me.TextBox107.Text = "TextBox107"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.White
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(364, 564)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(182, 17)
        Me.TextBox106.TabIndex = 645
        Me.TextBox106.Tag = "Big106"
        Me.TextBox106.Text = "TextBox106"
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.White
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(364, 503)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(182, 17)
        Me.TextBox105.TabIndex = 644
        Me.TextBox105.Tag = "Big105"
        Me.TextBox105.Text = "TextBox105"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.White
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(364, 443)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(182, 17)
        Me.TextBox104.TabIndex = 643
        Me.TextBox104.Tag = "Big104"
        Me.TextBox104.Text = "TextBox104"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.White
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(364, 382)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(182, 17)
        Me.TextBox103.TabIndex = 642
        Me.TextBox103.Tag = "Big103"
        Me.TextBox103.Text = "TextBox103"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.White
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(364, 322)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(182, 17)
        Me.TextBox102.TabIndex = 641
        Me.TextBox102.Tag = "Big102"
        Me.TextBox102.Text = "TextBox102"
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.White
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(364, 262)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(182, 17)
        Me.TextBox101.TabIndex = 640
        Me.TextBox101.Tag = "Big101"
        Me.TextBox101.Text = "TextBox101"
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.White
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(364, 202)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(182, 17)
        Me.TextBox100.TabIndex = 639
        Me.TextBox100.Tag = "Big100"
        Me.TextBox100.Text = "TextBox100"
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.White
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(364, 142)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(182, 17)
        Me.TextBox99.TabIndex = 638
        Me.TextBox99.Tag = "Big99"
        Me.TextBox99.Text = "TextBox99"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.White
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(364, 82)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(182, 17)
        Me.TextBox98.TabIndex = 637
        Me.TextBox98.Tag = "Big98"
        Me.TextBox98.Text = "TextBox98"
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.White
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(364, 21)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(182, 17)
        Me.TextBox97.TabIndex = 636
        Me.TextBox97.Tag = "Big97"
        Me.TextBox97.Text = "TextBox97"
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(245, 940)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(182, 17)
        Me.TextBox96.TabIndex = 635
        Me.TextBox96.Tag = "Big96"
        Me.TextBox96.Text = "TextBox96"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.White
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(245, 909)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(182, 17)
        Me.TextBox95.TabIndex = 634
        Me.TextBox95.Tag = "Big95"
        Me.TextBox95.Text = "TextBox95"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(245, 879)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(182, 17)
        Me.TextBox94.TabIndex = 633
        Me.TextBox94.Tag = "Big94"
        Me.TextBox94.Text = "TextBox94"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.White
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(245, 847)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(182, 17)
        Me.TextBox93.TabIndex = 632
        Me.TextBox93.Tag = "Big93"
        Me.TextBox93.Text = "TextBox93"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(245, 819)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(182, 17)
        Me.TextBox92.TabIndex = 631
        Me.TextBox92.Tag = "Big92"
        Me.TextBox92.Text = "TextBox92"
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.White
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(245, 787)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(182, 17)
        Me.TextBox91.TabIndex = 630
        Me.TextBox91.Tag = "Big91"
        Me.TextBox91.Text = "TextBox91"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(245, 759)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(182, 17)
        Me.TextBox90.TabIndex = 629
        Me.TextBox90.Tag = "Big90"
        Me.TextBox90.Text = "TextBox90"
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.White
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(245, 727)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(182, 17)
        Me.TextBox89.TabIndex = 628
        Me.TextBox89.Tag = "Big89"
        Me.TextBox89.Text = "TextBox89"
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(245, 699)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(182, 17)
        Me.TextBox88.TabIndex = 627
        Me.TextBox88.Tag = "Big88"
        Me.TextBox88.Text = "TextBox88"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(245, 667)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(182, 17)
        Me.TextBox87.TabIndex = 626
        Me.TextBox87.Tag = "Big87"
        Me.TextBox87.Text = "TextBox87"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(245, 639)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(182, 17)
        Me.TextBox86.TabIndex = 625
        Me.TextBox86.Tag = "Big86"
        Me.TextBox86.Text = "TextBox86"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.White
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(245, 607)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(182, 17)
        Me.TextBox85.TabIndex = 624
        Me.TextBox85.Tag = "Big85"
        Me.TextBox85.Text = "TextBox85"
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(245, 579)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(182, 17)
        Me.TextBox84.TabIndex = 623
        Me.TextBox84.Tag = "Big84"
        Me.TextBox84.Text = "TextBox84"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.White
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(245, 547)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(182, 17)
        Me.TextBox83.TabIndex = 622
        Me.TextBox83.Tag = "Big83"
        Me.TextBox83.Text = "TextBox83"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(245, 519)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(182, 17)
        Me.TextBox82.TabIndex = 621
        Me.TextBox82.Tag = "Big82"
        Me.TextBox82.Text = "TextBox82"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(245, 487)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(182, 17)
        Me.TextBox81.TabIndex = 620
        Me.TextBox81.Tag = "Big81"
        Me.TextBox81.Text = "TextBox81"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(245, 459)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(182, 17)
        Me.TextBox80.TabIndex = 619
        Me.TextBox80.Tag = "Big80"
        Me.TextBox80.Text = "TextBox80"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.White
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(245, 427)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(182, 17)
        Me.TextBox79.TabIndex = 618
        Me.TextBox79.Tag = "Big79"
        Me.TextBox79.Text = "TextBox79"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(245, 398)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(182, 17)
        Me.TextBox78.TabIndex = 617
        Me.TextBox78.Tag = "Big78"
        Me.TextBox78.Text = "TextBox78"
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.White
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(245, 366)
        Me.TextBox77.Name = "TextBox77"
    End Sub

End Class
