Partial Class FormTABINT128B
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox195
        '
        Me.TextBox195.Size = New System.Drawing.Size(28, 17)
        Me.TextBox195.TabIndex = 1096
        Me.TextBox195.Tag = "Big363"
        Me.TextBox195.Text = "195"
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.White
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(189, 726)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(28, 17)
        Me.TextBox194.TabIndex = 1095
        Me.TextBox194.Tag = "Big362"
        Me.TextBox194.Text = "194"
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(189, 711)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(28, 17)
        Me.TextBox193.TabIndex = 1094
        Me.TextBox193.Tag = "Big361"
        Me.TextBox193.Text = "193"
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(189, 696)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(28, 17)
        Me.TextBox192.TabIndex = 1093
        Me.TextBox192.Tag = "Big360"
        Me.TextBox192.Text = "192"
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.White
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(189, 681)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(28, 17)
        Me.TextBox191.TabIndex = 1092
        Me.TextBox191.Tag = "Big359"
        Me.TextBox191.Text = "191"
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.White
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.Location = New System.Drawing.Point(189, 666)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(28, 17)
        Me.TextBox190.TabIndex = 1091
        Me.TextBox190.Tag = "Big358"
        Me.TextBox190.Text = "190"
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.Location = New System.Drawing.Point(189, 651)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(28, 17)
        Me.TextBox189.TabIndex = 1090
        Me.TextBox189.Tag = "Big357"
        Me.TextBox189.Text = "189"
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.Location = New System.Drawing.Point(189, 636)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(28, 17)
        Me.TextBox188.TabIndex = 1089
        Me.TextBox188.Tag = "Big356"
        Me.TextBox188.Text = "188"
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.White
        Me.TextBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.Location = New System.Drawing.Point(189, 621)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(28, 17)
        Me.TextBox187.TabIndex = 1088
        Me.TextBox187.Tag = "Big355"
        Me.TextBox187.Text = "187"
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.White
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.Location = New System.Drawing.Point(189, 606)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(28, 17)
        Me.TextBox186.TabIndex = 1087
        Me.TextBox186.Tag = "Big354"
        Me.TextBox186.Text = "186"
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.Location = New System.Drawing.Point(189, 591)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(28, 17)
        Me.TextBox185.TabIndex = 1086
        Me.TextBox185.Tag = "Big353"
        Me.TextBox185.Text = "185"
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox184.Location = New System.Drawing.Point(189, 576)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(28, 17)
        Me.TextBox184.TabIndex = 1085
        Me.TextBox184.Tag = "Big352"
        Me.TextBox184.Text = "184"
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.White
        Me.TextBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.Location = New System.Drawing.Point(189, 561)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(28, 17)
        Me.TextBox183.TabIndex = 1084
        Me.TextBox183.Tag = "Big351"
        Me.TextBox183.Text = "183"
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.White
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.Location = New System.Drawing.Point(189, 546)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(28, 17)
        Me.TextBox182.TabIndex = 1083
        Me.TextBox182.Tag = "Big350"
        Me.TextBox182.Text = "182"
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(189, 531)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(28, 17)
        Me.TextBox181.TabIndex = 1082
        Me.TextBox181.Tag = "Big349"
        Me.TextBox181.Text = "181"
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(189, 516)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(28, 17)
        Me.TextBox180.TabIndex = 1081
        Me.TextBox180.Tag = "Big348"
        Me.TextBox180.Text = "180"
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.White
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(189, 501)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(28, 17)
        Me.TextBox179.TabIndex = 1080
        Me.TextBox179.Tag = "Big347"
        Me.TextBox179.Text = "179"
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.White
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(189, 486)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(28, 17)
        Me.TextBox178.TabIndex = 1079
        Me.TextBox178.Tag = "Big346"
        Me.TextBox178.Text = "178"
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(189, 470)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(28, 17)
        Me.TextBox177.TabIndex = 1078
        Me.TextBox177.Tag = "Big345"
        Me.TextBox177.Text = "177"
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(189, 455)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(28, 17)
        Me.TextBox176.TabIndex = 1077
        Me.TextBox176.Tag = "Big344"
        Me.TextBox176.Text = "176"
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.White
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(189, 440)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(28, 17)
        Me.TextBox175.TabIndex = 1076
        Me.TextBox175.Tag = "Big343"
        Me.TextBox175.Text = "175"
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.White
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(189, 425)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(28, 17)
        Me.TextBox174.TabIndex = 1075
        Me.TextBox174.Tag = "Big342"
        Me.TextBox174.Text = "174"
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(189, 410)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(28, 17)
        Me.TextBox173.TabIndex = 1074
        Me.TextBox173.Tag = "Big341"
        Me.TextBox173.Text = "173"
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(189, 395)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(28, 17)
        Me.TextBox172.TabIndex = 1073
        Me.TextBox172.Tag = "Big340"
        Me.TextBox172.Text = "172"
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.White
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(189, 380)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(28, 17)
        Me.TextBox171.TabIndex = 1072
        Me.TextBox171.Tag = "Big339"
        Me.TextBox171.Text = "171"
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.White
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.Location = New System.Drawing.Point(189, 365)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(28, 17)
        Me.TextBox170.TabIndex = 1071
        Me.TextBox170.Tag = "Big338"
        Me.TextBox170.Text = "170"
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.Location = New System.Drawing.Point(189, 350)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(28, 17)
        Me.TextBox169.TabIndex = 1070
        Me.TextBox169.Tag = "Big337"
        Me.TextBox169.Text = "169"
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(189, 335)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(28, 17)
        Me.TextBox168.TabIndex = 1069
        Me.TextBox168.Tag = "Big336"
        Me.TextBox168.Text = "168"
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.White
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(189, 320)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(28, 17)
        Me.TextBox167.TabIndex = 1068
        Me.TextBox167.Tag = "Big335"
        Me.TextBox167.Text = "167"
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.White
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(189, 305)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(28, 17)
        Me.TextBox166.TabIndex = 1067
        Me.TextBox166.Tag = "Big334"
        Me.TextBox166.Text = "166"
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(189, 290)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(28, 17)
        Me.TextBox165.TabIndex = 1066
        Me.TextBox165.Tag = "Big333"
        Me.TextBox165.Text = "165"
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(189, 275)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(28, 17)
        Me.TextBox164.TabIndex = 1065
        Me.TextBox164.Tag = "Big332"
        Me.TextBox164.Text = "164"
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.White
        Me.TextBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(189, 260)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(28, 17)
        Me.TextBox163.TabIndex = 1064
        Me.TextBox163.Tag = "Big331"
        Me.TextBox163.Text = "163"
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.White
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(189, 245)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(28, 17)
        Me.TextBox162.TabIndex = 1063
        Me.TextBox162.Tag = "Big330"
        Me.TextBox162.Text = "162"
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(189, 230)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(28, 17)
        Me.TextBox161.TabIndex = 1062
        Me.TextBox161.Tag = "Big329"
        Me.TextBox161.Text = "161"
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(189, 215)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(28, 17)
        Me.TextBox160.TabIndex = 1061
        Me.TextBox160.Tag = "Big328"
        Me.TextBox160.Text = "160"
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.White
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(189, 200)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(28, 17)
        Me.TextBox159.TabIndex = 1060
        Me.TextBox159.Tag = "Big327"
        Me.TextBox159.Text = "159"
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.White
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(189, 185)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(28, 17)
        Me.TextBox158.TabIndex = 1059
        Me.TextBox158.Tag = "Big326"
        Me.TextBox158.Text = "158"
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(189, 170)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(28, 17)
        Me.TextBox157.TabIndex = 1058
        Me.TextBox157.Tag = "Big325"
        Me.TextBox157.Text = "157"
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(189, 155)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(28, 17)
        Me.TextBox156.TabIndex = 1057
        Me.TextBox156.Tag = "Big324"
        Me.TextBox156.Text = "156"
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.White
        Me.TextBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(189, 140)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(28, 17)
        Me.TextBox155.TabIndex = 1056
        Me.TextBox155.Tag = "Big323"
        Me.TextBox155.Text = "155"
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.White
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(189, 125)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(28, 17)
        Me.TextBox154.TabIndex = 1055
        Me.TextBox154.Tag = "Big322"
        Me.TextBox154.Text = "154"
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(189, 110)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(28, 17)
        Me.TextBox153.TabIndex = 1054
        Me.TextBox153.Tag = "Big321"
        Me.TextBox153.Text = "153"
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(189, 95)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(28, 17)
        Me.TextBox152.TabIndex = 1053
        Me.TextBox152.Tag = "Big320"
        Me.TextBox152.Text = "152"
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.White
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(189, 80)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(28, 17)
        Me.TextBox151.TabIndex = 1052
        Me.TextBox151.Tag = "Big319"
        Me.TextBox151.Text = "151"
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.White
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(189, 65)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(28, 17)
        Me.TextBox150.TabIndex = 1051
        Me.TextBox150.Tag = "Big318"
        Me.TextBox150.Text = "150"
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(189, 50)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(28, 17)
        Me.TextBox149.TabIndex = 1050
        Me.TextBox149.Tag = "Big317"
        Me.TextBox149.Text = "149"
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(189, 35)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(28, 17)
        Me.TextBox148.TabIndex = 1049
        Me.TextBox148.Tag = "Big316"
        Me.TextBox148.Text = "148"
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.White
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(189, 20)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(28, 17)
        Me.TextBox147.TabIndex = 1048
        Me.TextBox147.TabStop = False
        Me.TextBox147.Tag = "Big315"
        Me.TextBox147.Text = "147"
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.White
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(189, 5)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(28, 17)
        Me.TextBox146.TabIndex = 1047
        Me.TextBox146.Tag = "Big314"
        Me.TextBox146.Text = "146"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.White
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(608, 721)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(182, 17)
        Me.TextBox126.TabIndex = 1046
        Me.TextBox126.Tag = "Big492"
        Me.TextBox126.Text = "TextBox126"
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.White
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(608, 238)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(182, 17)
        Me.TextBox125.TabIndex = 1045
        Me.TextBox125.Tag = "Big491"
        Me.TextBox125.Text = "TextBox125"
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.White
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(542, 841)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(182, 17)
        Me.TextBox124.TabIndex = 1044
        Me.TextBox124.Tag = "Big437"
        Me.TextBox124.Text = "TextBox124"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.White
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(542, 600)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(182, 17)
        Me.TextBox123.TabIndex = 1043
        Me.TextBox123.Tag = "Big436"
        Me.TextBox123.Text = "TextBox123"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.White
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(542, 359)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(182, 17)
        Me.TextBox122.TabIndex = 1042
        Me.TextBox122.Tag = "Big435"
        Me.TextBox122.Text = "TextBox122"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.White
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(542, 118)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(182, 17)
        Me.TextBox121.TabIndex = 1041
        Me.TextBox121.Tag = "Big434"
        Me.TextBox121.Text = "TextBox121"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.White
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(470, 898)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(182, 17)
        Me.TextBox120.TabIndex = 1040
        Me.TextBox120.Tag = "Big433"
        Me.TextBox120.Text = "TextBox120"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(470, 780)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(182, 17)
        Me.TextBox119.TabIndex = 1039
        Me.TextBox119.Tag = "Big432"
        Me.TextBox119.Text = "TextBox119"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(470, 658)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(182, 17)
        Me.TextBox118.TabIndex = 1038
        Me.TextBox118.Tag = "Big431"
        Me.TextBox118.Text = "TextBox118"
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(470, 540)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(182, 17)
        Me.TextBox117.TabIndex = 1037
        Me.TextBox117.Tag = "Big430"
        Me.TextBox117.Text = "TextBox117"
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(470, 419)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(182, 17)
        Me.TextBox116.TabIndex = 1036
        Me.TextBox116.Tag = "Big429"
        Me.TextBox116.Text = "TextBox116"
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.White
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(470, 298)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(182, 17)
        Me.TextBox115.TabIndex = 1035
        Me.TextBox115.Tag = "Big428"
        Me.TextBox115.Text = "TextBox115"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(470, 178)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(182, 17)
        Me.TextBox114.TabIndex = 1034
        Me.TextBox114.Tag = "Big427"
        Me.TextBox114.Text = "TextBox114"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(470, 57)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(182, 17)
        Me.TextBox113.TabIndex = 1033
        Me.TextBox113.Tag = "Big426"
        Me.TextBox113.Text = "TextBox113"
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.White
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(365, 929)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(182, 17)
        Me.TextBox112.TabIndex = 1032
        Me.TextBox112.Tag = "Big425"
        Me.TextBox112.Text = "TextBox112"
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.White
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(365, 868)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(182, 17)
        Me.TextBox111.TabIndex = 1031
        Me.TextBox111.Tag = "Big424"
        Me.TextBox111.Text = "TextBox111"
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.White
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(365, 809)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(182, 17)
        Me.TextBox110.TabIndex = 1030
        Me.TextBox110.Tag = "Big423"
        Me.TextBox110.Text = "TextBox110"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.White
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(365, 749)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(182, 17)
        Me.TextBox109.TabIndex = 1029
        Me.TextBox109.Tag = "Big422"
        Me.TextBox109.Text = "TextBox109"
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.White
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(365, 688)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(182, 17)
        Me.TextBox108.TabIndex = 1028
        Me.TextBox108.Tag = "Big421"
        Me.TextBox108.Text = "TextBox108"
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.White
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(365, 629)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(182, 17)
        Me.TextBox107.TabIndex = 1027
        Me.TextBox107.Tag = "Big420"
        Me.TextBox107.Text = "TextBox107"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.White
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(365, 569)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(182, 17)
        Me.TextBox106.TabIndex = 1026
        Me.TextBox106.Tag = "Big419"
        Me.TextBox106.Text = "TextBox106"
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.White
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(365, 508)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(182, 17)
        Me.TextBox105.TabIndex = 1025
        Me.TextBox105.Tag = "Big418"
        Me.TextBox105.Text = "TextBox105"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.White
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(365, 448)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(182, 17)
        Me.TextBox104.TabIndex = 1024
        Me.TextBox104.Tag = "Big417"
        Me.TextBox104.Text = "TextBox104"
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.White
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(365, 387)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(182, 17)
        Me.TextBox103.TabIndex = 1023
        Me.TextBox103.Tag = "Big416"
        Me.TextBox103.Text = "TextBox103"
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.White
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(365, 327)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(182, 17)
        Me.TextBox102.TabIndex = 1022
        Me.TextBox102.Tag = "Big415"
        Me.TextBox102.Text = "TextBox102"
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.White
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(365, 267)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(182, 17)
        Me.TextBox101.TabIndex = 1021
        Me.TextBox101.Tag = "Big414"
        Me.TextBox101.Text = "TextBox101"
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.White
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(365, 207)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(182, 17)
        Me.TextBox100.TabIndex = 1020
        Me.TextBox100.Tag = "Big413"
        Me.TextBox100.Text = "TextBox100"
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.White
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(365, 147)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(182, 17)
        Me.TextBox99.TabIndex = 1019
        Me.TextBox99.Tag = "Big412"
        Me.TextBox99.Text = "TextBox99"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.White
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(365, 87)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(182, 17)
        Me.TextBox98.TabIndex = 1018
        Me.TextBox98.Tag = "Big411"
        Me.TextBox98.Text = "TextBox98"
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.White
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(365, 26)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(182, 17)
        Me.TextBox97.TabIndex = 1017
        Me.TextBox97.Tag = "Big410"
        Me.TextBox97.Text = "TextBox97"
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(246, 945)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(182, 17)
        Me.TextBox96.TabIndex = 1016
        Me.TextBox96.Tag = "Big409"
        Me.TextBox96.Text = "TextBox96"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.White
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(246, 914)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(182, 17)
        Me.TextBox95.TabIndex = 1015
        Me.TextBox95.Tag = "Big408"
        Me.TextBox95.Text = "TextBox95"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(246, 884)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(182, 17)
        Me.TextBox94.TabIndex = 1014
        Me.TextBox94.Tag = "Big407"
        Me.TextBox94.Text = "TextBox94"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.White
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(246, 852)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(182, 17)
        Me.TextBox93.TabIndex = 1013
        Me.TextBox93.Tag = "Big406"
        Me.TextBox93.Text = "TextBox93"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(246, 824)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(182, 17)
        Me.TextBox92.TabIndex = 1012
        Me.TextBox92.Tag = "Big405"
        Me.TextBox92.Text = "TextBox92"
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.White
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(246, 792)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(182, 17)
        Me.TextBox91.TabIndex = 1011
        Me.TextBox91.Tag = "Big404"
        Me.TextBox91.Text = "TextBox91"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(246, 764)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(182, 17)
        Me.TextBox90.TabIndex = 1010
        Me.TextBox90.Tag = "Big403"
        Me.TextBox90.Text = "TextBox90"
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.White
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(246, 732)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(182, 17)
        Me.TextBox89.TabIndex = 1009
        Me.TextBox89.Tag = "Big402"
        Me.TextBox89.Text = "TextBox89"
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(246, 704)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(182, 17)
        Me.TextBox88.TabIndex = 1008
        Me.TextBox88.Tag = "Big401"
        Me.TextBox88.Text = "TextBox88"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(246, 672)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(182, 17)
        Me.TextBox87.TabIndex = 1007
        Me.TextBox87.Tag = "Big400"
        Me.TextBox87.Text = "TextBox87"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(246, 644)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(182, 17)
        Me.TextBox86.TabIndex = 1006
        Me.TextBox86.Tag = "Big399"
        Me.TextBox86.Text = "TextBox86"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.White
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(246, 612)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(182, 17)
        Me.TextBox85.TabIndex = 1005
        Me.TextBox85.Tag = "Big398"
        Me.TextBox85.Text = "TextBox85"
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(246, 584)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(182, 17)
        Me.TextBox84.TabIndex = 1004
        Me.TextBox84.Tag = "Big397"
        Me.TextBox84.Text = "TextBox84"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.White
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(246, 552)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(182, 17)
        Me.TextBox83.TabIndex = 1003
        Me.TextBox83.Tag = "Big396"
        Me.TextBox83.Text = "TextBox83"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(246, 524)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(182, 17)
        Me.TextBox82.TabIndex = 1002
        Me.TextBox82.Tag = "Big395"
        Me.TextBox82.Text = "TextBox82"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(246, 492)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(182, 17)
        Me.TextBox81.TabIndex = 1001
        Me.TextBox81.Tag = "Big394"
        Me.TextBox81.Text = "TextBox81"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(246, 464)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(182, 17)
        Me.TextBox80.TabIndex = 1000
    End Sub


End Class
