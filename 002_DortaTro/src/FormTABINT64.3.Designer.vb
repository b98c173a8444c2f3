Partial Class FormTABINT64
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(187, 541)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(28, 17)
        Me.TextBox182.TabIndex = 180
        Me.TextBox182.Text = "182"
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.White
        Me.TextBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.Location = New System.Drawing.Point(187, 556)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(28, 17)
        Me.TextBox183.TabIndex = 181
        Me.TextBox183.Text = "183"
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox184.Location = New System.Drawing.Point(187, 571)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(28, 17)
        Me.TextBox184.TabIndex = 182
        Me.TextBox184.Text = "184"
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.Location = New System.Drawing.Point(187, 586)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(28, 17)
        Me.TextBox185.TabIndex = 183
        Me.TextBox185.Text = "185"
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.White
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.Location = New System.Drawing.Point(187, 601)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(28, 17)
        Me.TextBox186.TabIndex = 184
        Me.TextBox186.Text = "186"
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.White
        Me.TextBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.Location = New System.Drawing.Point(187, 616)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(28, 17)
        Me.TextBox187.TabIndex = 185
        Me.TextBox187.Text = "187"
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.Location = New System.Drawing.Point(187, 631)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(28, 17)
        Me.TextBox188.TabIndex = 186
        Me.TextBox188.Text = "188"
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.Location = New System.Drawing.Point(187, 646)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(28, 17)
        Me.TextBox189.TabIndex = 187
        Me.TextBox189.Text = "189"
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.White
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.Location = New System.Drawing.Point(187, 661)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(28, 17)
        Me.TextBox190.TabIndex = 188
        Me.TextBox190.Text = "190"
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.White
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(187, 676)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(28, 17)
        Me.TextBox191.TabIndex = 189
        Me.TextBox191.Text = "191"
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(187, 691)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(28, 17)
        Me.TextBox192.TabIndex = 190
        Me.TextBox192.Text = "192"
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(187, 706)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(28, 17)
        Me.TextBox193.TabIndex = 191
        Me.TextBox193.Text = "193"
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.White
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(187, 721)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(28, 17)
        Me.TextBox194.TabIndex = 192
        Me.TextBox194.Text = "194"
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.White
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(187, 736)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(28, 17)
        Me.TextBox195.TabIndex = 193
        Me.TextBox195.Text = "195"
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(187, 751)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(28, 17)
        Me.TextBox196.TabIndex = 194
        Me.TextBox196.Text = "196"
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(187, 766)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(28, 17)
        Me.TextBox197.TabIndex = 195
        Me.TextBox197.Text = "197"
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.White
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(187, 781)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(28, 17)
        Me.TextBox198.TabIndex = 196
        Me.TextBox198.Text = "198"
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.White
        Me.TextBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.Location = New System.Drawing.Point(187, 796)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(28, 17)
        Me.TextBox199.TabIndex = 197
        Me.TextBox199.Text = "199"
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(187, 811)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(28, 17)
        Me.TextBox200.TabIndex = 198
        Me.TextBox200.Text = "200"
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(187, 826)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(28, 17)
        Me.TextBox201.TabIndex = 199
        Me.TextBox201.Text = "201"
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.White
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(187, 841)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(28, 17)
        Me.TextBox202.TabIndex = 200
        Me.TextBox202.Text = "202"
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.White
        Me.TextBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(187, 856)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(28, 17)
        Me.TextBox203.TabIndex = 201
        Me.TextBox203.Text = "203"
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(187, 871)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(28, 17)
        Me.TextBox204.TabIndex = 202
        Me.TextBox204.Text = "204"
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(187, 886)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(28, 17)
        Me.TextBox205.TabIndex = 203
        Me.TextBox205.Text = "205"
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.White
        Me.TextBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(187, 901)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(28, 17)
        Me.TextBox206.TabIndex = 204
        Me.TextBox206.Text = "206"
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.White
        Me.TextBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(187, 916)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(28, 17)
        Me.TextBox207.TabIndex = 205
        Me.TextBox207.Text = "207"
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.Location = New System.Drawing.Point(187, 931)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(28, 17)
        Me.TextBox208.TabIndex = 206
        Me.TextBox208.Text = "208"
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(187, 946)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(28, 17)
        Me.TextBox209.TabIndex = 207
        Me.TextBox209.Text = "209"
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.White
        Me.TextBox210.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.Location = New System.Drawing.Point(762, 926)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(28, 17)
        Me.TextBox210.TabIndex = 208
        Me.TextBox210.Text = "210"
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.White
        Me.TextBox211.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox211.Location = New System.Drawing.Point(762, 943)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(28, 17)
        Me.TextBox211.TabIndex = 209
        Me.TextBox211.Text = "211"
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.White
        Me.TextBox212.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox212.Location = New System.Drawing.Point(762, 960)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(28, 17)
        Me.TextBox212.TabIndex = 210
        Me.TextBox212.Text = "212"
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.White
        Me.TextBox213.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox213.Location = New System.Drawing.Point(762, 977)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(28, 17)
        Me.TextBox213.TabIndex = 211
        Me.TextBox213.Text = "213"
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.White
        Me.TextBox214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox214.Location = New System.Drawing.Point(762, 994)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(28, 17)
        Me.TextBox214.TabIndex = 212
        Me.TextBox214.Text = "214"
        '
        'TextBox215
        '
        Me.TextBox215.BackColor = System.Drawing.Color.White
        Me.TextBox215.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox215.Location = New System.Drawing.Point(762, 1011)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(28, 17)
        Me.TextBox215.TabIndex = 213
        Me.TextBox215.Text = "215"
        '
        'TextBox216
        '
        Me.TextBox216.BackColor = System.Drawing.Color.White
        Me.TextBox216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox216.Location = New System.Drawing.Point(762, 1028)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(28, 17)
        Me.TextBox216.TabIndex = 214
        Me.TextBox216.Text = "216"
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.White
        Me.TextBox217.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox217.Location = New System.Drawing.Point(762, 1045)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(28, 17)
        Me.TextBox217.TabIndex = 215
        Me.TextBox217.Text = "217"
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.White
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.ForeColor = System.Drawing.Color.Navy
        Me.TextBox218.Location = New System.Drawing.Point(246, 22)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(75, 9)
        Me.TextBox218.TabIndex = 216
        Me.TextBox218.Text = "218"
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.White
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox219.ForeColor = System.Drawing.Color.Navy
        Me.TextBox219.Location = New System.Drawing.Point(247, 52)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(75, 9)
        Me.TextBox219.TabIndex = 217
        Me.TextBox219.Text = "219"
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.White
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.ForeColor = System.Drawing.Color.Navy
        Me.TextBox220.Location = New System.Drawing.Point(246, 82)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(75, 9)
        Me.TextBox220.TabIndex = 218
        Me.TextBox220.Text = "220"
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.White
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.ForeColor = System.Drawing.Color.Navy
        Me.TextBox221.Location = New System.Drawing.Point(246, 113)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(75, 9)
        Me.TextBox221.TabIndex = 219
        Me.TextBox221.Text = "221"
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.White
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox222.ForeColor = System.Drawing.Color.Navy
        Me.TextBox222.Location = New System.Drawing.Point(246, 142)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(75, 9)
        Me.TextBox222.TabIndex = 220
        Me.TextBox222.Text = "222"
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.White
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox223.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox223.ForeColor = System.Drawing.Color.Navy
        Me.TextBox223.Location = New System.Drawing.Point(246, 172)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(75, 9)
        Me.TextBox223.TabIndex = 221
        Me.TextBox223.Text = "223"
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.White
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox224.ForeColor = System.Drawing.Color.Navy
        Me.TextBox224.Location = New System.Drawing.Point(246, 202)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(75, 9)
        Me.TextBox224.TabIndex = 222
        Me.TextBox224.Text = "224"
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.White
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox225.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox225.ForeColor = System.Drawing.Color.Navy
        Me.TextBox225.Location = New System.Drawing.Point(246, 233)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(75, 9)
        Me.TextBox225.TabIndex = 223
        Me.TextBox225.Text = "225"
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.White
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox226.ForeColor = System.Drawing.Color.Navy
        Me.TextBox226.Location = New System.Drawing.Point(246, 262)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(75, 9)
        Me.TextBox226.TabIndex = 224
        Me.TextBox226.Text = "226"
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.White
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox227.ForeColor = System.Drawing.Color.Navy
        Me.TextBox227.Location = New System.Drawing.Point(246, 293)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(75, 9)
        Me.TextBox227.TabIndex = 225
        Me.TextBox227.Text = "227"
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.White
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox228.ForeColor = System.Drawing.Color.Navy
        Me.TextBox228.Location = New System.Drawing.Point(246, 322)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(75, 9)
        Me.TextBox228.TabIndex = 226
        Me.TextBox228.Text = "228"
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.White
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox229.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox229.ForeColor = System.Drawing.Color.Navy
        Me.TextBox229.Location = New System.Drawing.Point(246, 354)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(75, 9)
        Me.TextBox229.TabIndex = 227
        Me.TextBox229.Text = "229"
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.White
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox230.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230.ForeColor = System.Drawing.Color.Navy
        Me.TextBox230.Location = New System.Drawing.Point(246, 382)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(75, 9)
        Me.TextBox230.TabIndex = 228
        Me.TextBox230.Text = "230"
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.White
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox231.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox231.ForeColor = System.Drawing.Color.Navy
        Me.TextBox231.Location = New System.Drawing.Point(246, 414)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(75, 9)
        Me.TextBox231.TabIndex = 229
        Me.TextBox231.Text = "231"
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.White
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox232.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox232.ForeColor = System.Drawing.Color.Navy
        Me.TextBox232.Location = New System.Drawing.Point(246, 443)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(75, 9)
        Me.TextBox232.TabIndex = 230
        Me.TextBox232.Text = "232"
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.White
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox233.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.ForeColor = System.Drawing.Color.Navy
        Me.TextBox233.Location = New System.Drawing.Point(246, 474)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(75, 9)
        Me.TextBox233.TabIndex = 231
        Me.TextBox233.Text = "233"
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.White
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox234.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.ForeColor = System.Drawing.Color.Navy
        Me.TextBox234.Location = New System.Drawing.Point(246, 503)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(75, 9)
        Me.TextBox234.TabIndex = 232
        Me.TextBox234.Text = "234"
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.White
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox235.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox235.ForeColor = System.Drawing.Color.Navy
        Me.TextBox235.Location = New System.Drawing.Point(246, 533)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(75, 9)
        Me.TextBox235.TabIndex = 233
        Me.TextBox235.Text = "235"
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.White
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox236.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox236.ForeColor = System.Drawing.Color.Navy
        Me.TextBox236.Location = New System.Drawing.Point(246, 564)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(75, 9)
        Me.TextBox236.TabIndex = 234
        Me.TextBox236.Text = "236"
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.White
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox237.ForeColor = System.Drawing.Color.Navy
        Me.TextBox237.Location = New System.Drawing.Point(246, 593)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(75, 9)
        Me.TextBox237.TabIndex = 235
        Me.TextBox237.Text = "237"
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.White
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox238.ForeColor = System.Drawing.Color.Navy
        Me.TextBox238.Location = New System.Drawing.Point(246, 624)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(75, 9)
        Me.TextBox238.TabIndex = 236
        Me.TextBox238.Text = "238"
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.White
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.ForeColor = System.Drawing.Color.Navy
        Me.TextBox239.Location = New System.Drawing.Point(246, 654)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(75, 9)
        Me.TextBox239.TabIndex = 237
        Me.TextBox239.Text = "239"
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.White
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox240.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox240.ForeColor = System.Drawing.Color.Navy
        Me.TextBox240.Location = New System.Drawing.Point(246, 683)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(75, 9)
        Me.TextBox240.TabIndex = 238
        Me.TextBox240.Text = "240"
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.White
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox241.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox241.ForeColor = System.Drawing.Color.Navy
        Me.TextBox241.Location = New System.Drawing.Point(246, 716)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(75, 9)
        Me.TextBox241.TabIndex = 239
        Me.TextBox241.Text = "241"
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.White
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox242.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox242.ForeColor = System.Drawing.Color.Navy
        Me.TextBox242.Location = New System.Drawing.Point(246, 743)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(75, 9)
        Me.TextBox242.TabIndex = 240
        Me.TextBox242.Text = "242"
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.White
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox243.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox243.ForeColor = System.Drawing.Color.Navy
        Me.TextBox243.Location = New System.Drawing.Point(246, 775)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(75, 9)
        Me.TextBox243.TabIndex = 241
        Me.TextBox243.Text = "243"
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.White
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox244.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox244.ForeColor = System.Drawing.Color.Navy
        Me.TextBox244.Location = New System.Drawing.Point(246, 804)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(75, 9)
        Me.TextBox244.TabIndex = 242
        Me.TextBox244.Text = "244"
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.White
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox245.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.ForeColor = System.Drawing.Color.Navy
        Me.TextBox245.Location = New System.Drawing.Point(246, 836)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(75, 9)
        Me.TextBox245.TabIndex = 243
        Me.TextBox245.Text = "245"
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.White
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.ForeColor = System.Drawing.Color.Navy
        Me.TextBox246.Location = New System.Drawing.Point(246, 864)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(75, 9)
        Me.TextBox246.TabIndex = 244
        Me.TextBox246.Text = "246"
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.White
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.ForeColor = System.Drawing.Color.Navy
        Me.TextBox247.Location = New System.Drawing.Point(246, 895)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(75, 9)
        Me.TextBox247.TabIndex = 245
        Me.TextBox247.Text = "247"
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.White
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.ForeColor = System.Drawing.Color.Navy
        Me.TextBox248.Location = New System.Drawing.Point(246, 926)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(75, 9)
        Me.TextBox248.TabIndex = 246
        Me.TextBox248.Text = "248"
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.White
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.ForeColor = System.Drawing.Color.Navy
        Me.TextBox249.Location = New System.Drawing.Point(246, 958)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(75, 9)
        Me.TextBox249.TabIndex = 247
        Me.TextBox249.Text = "249"
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.White
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.ForeColor = System.Drawing.Color.Navy
        Me.TextBox250.Location = New System.Drawing.Point(470, 38)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(75, 9)
        Me.TextBox250.TabIndex = 248
        Me.TextBox250.Text = "250"
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.White
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox251.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.ForeColor = System.Drawing.Color.Navy
        Me.TextBox251.Location = New System.Drawing.Point(470, 100)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(75, 9)
        Me.TextBox251.TabIndex = 249
        Me.TextBox251.Text = "251"
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.White
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox252.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.ForeColor = System.Drawing.Color.Navy
        Me.TextBox252.Location = New System.Drawing.Point(470, 160)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(75, 9)
        Me.TextBox252.TabIndex = 250
        Me.TextBox252.Text = "252"
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.White
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox253.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.ForeColor = System.Drawing.Color.Navy
        Me.TextBox253.Location = New System.Drawing.Point(470, 220)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(75, 9)
        Me.TextBox253.TabIndex = 251
        Me.TextBox253.Text = "253"
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.Color.White
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox254.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox254.ForeColor = System.Drawing.Color.Navy
        Me.TextBox254.Location = New System.Drawing.Point(469, 279)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(75, 9)
        Me.TextBox254.TabIndex = 252
        Me.TextBox254.Text = "254"
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.Color.White
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox255.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.ForeColor = System.Drawing.Color.Navy
        Me.TextBox255.Location = New System.Drawing.Point(470, 340)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(75, 9)
        Me.TextBox255.TabIndex = 253
        Me.TextBox255.Text = "255"
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.White
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.ForeColor = System.Drawing.Color.Navy
        Me.TextBox256.Location = New System.Drawing.Point(470, 400)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(75, 9)
        Me.TextBox256.TabIndex = 254
        Me.TextBox256.Text = "256"
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.White
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox257.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.ForeColor = System.Drawing.Color.Navy
        Me.TextBox257.Location = New System.Drawing.Point(470, 461)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(75, 9)
        Me.TextBox257.TabIndex = 255
        Me.TextBox257.Text = "257"
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.White
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox258.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox258.ForeColor = System.Drawing.Color.Navy
        Me.TextBox258.Location = New System.Drawing.Point(470, 520)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(75, 9)
        Me.TextBox258.TabIndex = 256
        Me.TextBox258.Text = "258"
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.White
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox259.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox259.ForeColor = System.Drawing.Color.Navy
        Me.TextBox259.Location = New System.Drawing.Point(470, 582)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(75, 9)
        Me.TextBox259.TabIndex = 257
        Me.TextBox259.Text = "259"
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.White
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox260.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260.ForeColor = System.Drawing.Color.Navy
        Me.TextBox260.Location = New System.Drawing.Point(469, 641)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(75, 9)
        Me.TextBox260.TabIndex = 258
        Me.TextBox260.Text = "260"
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.White
        Me.TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox261.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox261.ForeColor = System.Drawing.Color.Navy
        Me.TextBox261.Location = New System.Drawing.Point(470, 701)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(75, 9)
        Me.TextBox261.TabIndex = 259
        Me.TextBox261.Text = "261"
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.White
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox262.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox262.ForeColor = System.Drawing.Color.Navy
        Me.TextBox262.Location = New System.Drawing.Point(470, 762)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(75, 9)
        Me.TextBox262.TabIndex = 260
        Me.TextBox262.Text = "262"
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.White
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox263.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.ForeColor = System.Drawing.Color.Navy
        Me.TextBox263.Location = New System.Drawing.Point(470, 822)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(75, 9)
        Me.TextBox263.TabIndex = 261
        Me.TextBox263.Text = "263"
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.White
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox264.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox264.ForeColor = System.Drawing.Color.Navy
        Me.TextBox264.Location = New System.Drawing.Point(469, 881)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(75, 9)
        Me.TextBox264.TabIndex = 262
        Me.TextBox264.Text = "264"
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.White
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox265.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox265.ForeColor = System.Drawing.Color.Navy
        Me.TextBox265.Location = New System.Drawing.Point(470, 942)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(75, 9)
        Me.TextBox265.TabIndex = 263
        Me.TextBox265.Text = "265"
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.White
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox266.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox266.ForeColor = System.Drawing.Color.Navy
        Me.TextBox266.Location = New System.Drawing.Point(575, 70)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(75, 9)
        Me.TextBox266.TabIndex = 264
        Me.TextBox266.Text = "266"
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.White
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox267.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox267.ForeColor = System.Drawing.Color.Navy
        Me.TextBox267.Location = New System.Drawing.Point(575, 191)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(75, 9)
        Me.TextBox267.TabIndex = 265
        Me.TextBox267.Text = "267"
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.White
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.ForeColor = System.Drawing.Color.Navy
        Me.TextBox268.Location = New System.Drawing.Point(575, 311)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(75, 9)
        Me.TextBox268.TabIndex = 266
        Me.TextBox268.Text = "268"
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.White
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox269.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.ForeColor = System.Drawing.Color.Navy
        Me.TextBox269.Location = New System.Drawing.Point(575, 432)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(75, 9)
        Me.TextBox269.TabIndex = 267
        Me.TextBox269.Text = "269"
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.White
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox270.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270.ForeColor = System.Drawing.Color.Navy
        Me.TextBox270.Location = New System.Drawing.Point(575, 552)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(75, 9)
        Me.TextBox270.TabIndex = 268
        Me.TextBox270.Text = "270"
        '
        'TextBox271
        '
        Me.TextBox271.BackColor = System.Drawing.Color.White
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox271.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox271.ForeColor = System.Drawing.Color.Navy
        Me.TextBox271.Location = New System.Drawing.Point(575, 671)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(75, 9)
        Me.TextBox271.TabIndex = 269
        Me.TextBox271.Text = "271"
        '
        'TextBox272
        '
        Me.TextBox272.BackColor = System.Drawing.Color.White
        Me.TextBox272.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox272.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox272.ForeColor = System.Drawing.Color.Navy
        Me.TextBox272.Location = New System.Drawing.Point(575, 793)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New System.Drawing.Size(75, 9)
        Me.TextBox272.TabIndex = 270
        Me.TextBox272.Text = "272"
        '
        'TextBox273
        '
        Me.TextBox273.BackColor = System.Drawing.Color.White
        Me.TextBox273.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox273.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox273.ForeColor = System.Drawing.Color.Navy
        Me.TextBox273.Location = New System.Drawing.Point(575, 911)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New System.Drawing.Size(75, 9)
        Me.TextBox273.TabIndex = 271
        Me.TextBox273.Text = "273"
        '
        'TextBox274
        '
        Me.TextBox274.BackColor = System.Drawing.Color.White
        Me.TextBox274.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
