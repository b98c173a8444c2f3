Partial Class FormTABINT128B
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButRéseau = New System.Windows.Forms.Button()
        Me.TextBox288 = New System.Windows.Forms.TextBox()
        Me.TextBox287 = New System.Windows.Forms.TextBox()
        Me.TextBox286 = New System.Windows.Forms.TextBox()
        Me.TextBox285 = New System.Windows.Forms.TextBox()
        Me.Lab124 = New System.Windows.Forms.Label()
        Me.Lab123 = New System.Windows.Forms.Label()
        Me.Lab120 = New System.Windows.Forms.Label()
        Me.Lab119 = New System.Windows.Forms.Label()
        Me.Lab118 = New System.Windows.Forms.Label()
        Me.Lab117 = New System.Windows.Forms.Label()
        Me.Lab112 = New System.Windows.Forms.Label()
        Me.Lab111 = New System.Windows.Forms.Label()
        Me.Lab110 = New System.Windows.Forms.Label()
        Me.Lab109 = New System.Windows.Forms.Label()
        Me.Lab108 = New System.Windows.Forms.Label()
        Me.Lab107 = New System.Windows.Forms.Label()
        Me.Lab106 = New System.Windows.Forms.Label()
        Me.Lab105 = New System.Windows.Forms.Label()
        Me.Lab96 = New System.Windows.Forms.Label()
        Me.Lab95 = New System.Windows.Forms.Label()
        Me.Lab94 = New System.Windows.Forms.Label()
        Me.Lab93 = New System.Windows.Forms.Label()
        Me.Lab92 = New System.Windows.Forms.Label()
        Me.Lab91 = New System.Windows.Forms.Label()
        Me.Lab90 = New System.Windows.Forms.Label()
        Me.Lab89 = New System.Windows.Forms.Label()
        Me.Lab88 = New System.Windows.Forms.Label()
        Me.Lab87 = New System.Windows.Forms.Label()
        Me.Lab86 = New System.Windows.Forms.Label()
        Me.Lab85 = New System.Windows.Forms.Label()
        Me.Lab84 = New System.Windows.Forms.Label()
        Me.Lab83 = New System.Windows.Forms.Label()
        Me.Lab82 = New System.Windows.Forms.Label()
        Me.Lab81 = New System.Windows.Forms.Label()
        Me.Lab64 = New System.Windows.Forms.Label()
        Me.Lab63 = New System.Windows.Forms.Label()
        Me.Lab62 = New System.Windows.Forms.Label()
        Me.Lab61 = New System.Windows.Forms.Label()
        Me.Lab60 = New System.Windows.Forms.Label()
        Me.Lab59 = New System.Windows.Forms.Label()
        Me.Lab58 = New System.Windows.Forms.Label()
        Me.Lab57 = New System.Windows.Forms.Label()
        Me.Lab56 = New System.Windows.Forms.Label()
        Me.Lab55 = New System.Windows.Forms.Label()
        Me.Lab54 = New System.Windows.Forms.Label()
        Me.Lab53 = New System.Windows.Forms.Label()
        Me.Lab52 = New System.Windows.Forms.Label()
        Me.Lab51 = New System.Windows.Forms.Label()
        Me.Lab50 = New System.Windows.Forms.Label()
        Me.Lab49 = New System.Windows.Forms.Label()
        Me.Lab48 = New System.Windows.Forms.Label()
        Me.Lab47 = New System.Windows.Forms.Label()
        Me.Lab46 = New System.Windows.Forms.Label()
        Me.Lab45 = New System.Windows.Forms.Label()
        Me.Lab44 = New System.Windows.Forms.Label()
        Me.Lab43 = New System.Windows.Forms.Label()
        Me.Lab42 = New System.Windows.Forms.Label()
        Me.Lab41 = New System.Windows.Forms.Label()
        Me.Lab40 = New System.Windows.Forms.Label()
        Me.Lab39 = New System.Windows.Forms.Label()
        Me.Lab38 = New System.Windows.Forms.Label()
        Me.Lab37 = New System.Windows.Forms.Label()
        Me.Lab36 = New System.Windows.Forms.Label()
        Me.Lab35 = New System.Windows.Forms.Label()
        Me.Lab34 = New System.Windows.Forms.Label()
        Me.Lab33 = New System.Windows.Forms.Label()
        Me.TextBox279 = New System.Windows.Forms.TextBox()
        Me.TextBox278 = New System.Windows.Forms.TextBox()
        Me.TextBox277 = New System.Windows.Forms.TextBox()
        Me.TextBox276 = New System.Windows.Forms.TextBox()
        Me.TextBox275 = New System.Windows.Forms.TextBox()
        Me.TextBox274 = New System.Windows.Forms.TextBox()
        Me.TextBox273 = New System.Windows.Forms.TextBox()
        Me.TextBox272 = New System.Windows.Forms.TextBox()
        Me.TextBox271 = New System.Windows.Forms.TextBox()
        Me.TextBox270 = New System.Windows.Forms.TextBox()
        Me.TextBox269 = New System.Windows.Forms.TextBox()
        Me.TextBox268 = New System.Windows.Forms.TextBox()
        Me.TextBox267 = New System.Windows.Forms.TextBox()
        Me.TextBox266 = New System.Windows.Forms.TextBox()
        Me.TextBox265 = New System.Windows.Forms.TextBox()
        Me.TextBox264 = New System.Windows.Forms.TextBox()
        Me.TextBox263 = New System.Windows.Forms.TextBox()
        Me.TextBox262 = New System.Windows.Forms.TextBox()
        Me.TextBox261 = New System.Windows.Forms.TextBox()
        Me.TextBox260 = New System.Windows.Forms.TextBox()
        Me.TextBox259 = New System.Windows.Forms.TextBox()
        Me.TextBox258 = New System.Windows.Forms.TextBox()
        Me.TextBox257 = New System.Windows.Forms.TextBox()
        Me.TextBox256 = New System.Windows.Forms.TextBox()
        Me.TextBox255 = New System.Windows.Forms.TextBox()
        Me.TextBox254 = New System.Windows.Forms.TextBox()
        Me.TextBox253 = New System.Windows.Forms.TextBox()
        Me.TextBox252 = New System.Windows.Forms.TextBox()
        Me.TextBox251 = New System.Windows.Forms.TextBox()
        Me.TextBox250 = New System.Windows.Forms.TextBox()
        Me.TextBox249 = New System.Windows.Forms.TextBox()
        Me.TextBox248 = New System.Windows.Forms.TextBox()
        Me.TextBox247 = New System.Windows.Forms.TextBox()
        Me.TextBox246 = New System.Windows.Forms.TextBox()
        Me.TextBox245 = New System.Windows.Forms.TextBox()
        Me.TextBox244 = New System.Windows.Forms.TextBox()
        Me.TextBox243 = New System.Windows.Forms.TextBox()
        Me.TextBox242 = New System.Windows.Forms.TextBox()
        Me.TextBox241 = New System.Windows.Forms.TextBox()
        Me.TextBox240 = New System.Windows.Forms.TextBox()
        Me.TextBox239 = New System.Windows.Forms.TextBox()
        Me.TextBox238 = New System.Windows.Forms.TextBox()
        Me.TextBox237 = New System.Windows.Forms.TextBox()
        Me.TextBox236 = New System.Windows.Forms.TextBox()
        Me.TextBox235 = New System.Windows.Forms.TextBox()
        Me.TextBox234 = New System.Windows.Forms.TextBox()
        Me.TextBox233 = New System.Windows.Forms.TextBox()
        Me.TextBox232 = New System.Windows.Forms.TextBox()
        Me.TextBox231 = New System.Windows.Forms.TextBox()
        Me.TextBox230 = New System.Windows.Forms.TextBox()
        Me.TextBox229 = New System.Windows.Forms.TextBox()
        Me.TextBox228 = New System.Windows.Forms.TextBox()
        Me.TextBox227 = New System.Windows.Forms.TextBox()
        Me.TextBox226 = New System.Windows.Forms.TextBox()
        Me.TextBox225 = New System.Windows.Forms.TextBox()
        Me.TextBox224 = New System.Windows.Forms.TextBox()
        Me.TextBox223 = New System.Windows.Forms.TextBox()
        Me.TextBox222 = New System.Windows.Forms.TextBox()
        Me.TextBox221 = New System.Windows.Forms.TextBox()
        Me.TextBox220 = New System.Windows.Forms.TextBox()
        Me.TextBox219 = New System.Windows.Forms.TextBox()
        Me.TextBox218 = New System.Windows.Forms.TextBox()
        Me.TextBox209 = New System.Windows.Forms.TextBox()
        Me.TextBox208 = New System.Windows.Forms.TextBox()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.TextBox205 = New System.Windows.Forms.TextBox()
        Me.TextBox204 = New System.Windows.Forms.TextBox()
        Me.TextBox203 = New System.Windows.Forms.TextBox()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.TextBox201 = New System.Windows.Forms.TextBox()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.TextBox195 = New System.Windows.Forms.TextBox()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.TextBox191 = New System.Windows.Forms.TextBox()
        Me.TextBox190 = New System.Windows.Forms.TextBox()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ButtonTABPRINCIPAL = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(734, 459)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 58)
        Me.Label1.TabIndex = 1254
        Me.Label1.Text = "B"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(760, 105)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 1251
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox288.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox288.Location = New System.Drawing.Point(658, 82)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(132, 14)
        Me.TextBox288.TabIndex = 1250
        Me.TextBox288.Text = "TextBox288"
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox287.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.Location = New System.Drawing.Point(658, 49)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(129, 25)
        Me.TextBox287.TabIndex = 1237
        Me.TextBox287.Text = "TEXT287"
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox286.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox286.Location = New System.Drawing.Point(553, 26)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(237, 14)
        Me.TextBox286.TabIndex = 1236
        Me.TextBox286.Text = "TextBox286"
        Me.TextBox286.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox285.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.Location = New System.Drawing.Point(434, 6)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(356, 14)
        Me.TextBox285.TabIndex = 1235
        Me.TextBox285.Text = "TextBox285"
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lab124
        '
        Me.Lab124.BackColor = System.Drawing.Color.Yellow
        Me.Lab124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab124.Location = New System.Drawing.Point(574, 720)
        Me.Lab124.Name = "Lab124"
        Me.Lab124.Size = New System.Drawing.Size(35, 19)
        Me.Lab124.TabIndex = 1234
        Me.Lab124.Text = "124"
        Me.Lab124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab123
        '
        Me.Lab123.BackColor = System.Drawing.Color.Yellow
        Me.Lab123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab123.Location = New System.Drawing.Point(574, 237)
        Me.Lab123.Name = "Lab123"
        Me.Lab123.Size = New System.Drawing.Size(35, 19)
        Me.Lab123.TabIndex = 1233
        Me.Lab123.Text = "123"
        Me.Lab123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab120
        '
        Me.Lab120.BackColor = System.Drawing.Color.Yellow
        Me.Lab120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab120.Location = New System.Drawing.Point(508, 840)
        Me.Lab120.Name = "Lab120"
        Me.Lab120.Size = New System.Drawing.Size(35, 19)
        Me.Lab120.TabIndex = 1232
        Me.Lab120.Text = "120"
        Me.Lab120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab119
        '
        Me.Lab119.BackColor = System.Drawing.Color.Yellow
        Me.Lab119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab119.Location = New System.Drawing.Point(508, 598)
        Me.Lab119.Name = "Lab119"
        Me.Lab119.Size = New System.Drawing.Size(35, 19)
        Me.Lab119.TabIndex = 1231
        Me.Lab119.Text = "119"
        Me.Lab119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab118
        '
        Me.Lab118.BackColor = System.Drawing.Color.Yellow
        Me.Lab118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab118.Location = New System.Drawing.Point(508, 358)
        Me.Lab118.Name = "Lab118"
        Me.Lab118.Size = New System.Drawing.Size(35, 19)
        Me.Lab118.TabIndex = 1230
        Me.Lab118.Text = "118"
        Me.Lab118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab117
        '
        Me.Lab117.BackColor = System.Drawing.Color.Yellow
        Me.Lab117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab117.Location = New System.Drawing.Point(508, 117)
        Me.Lab117.Name = "Lab117"
        Me.Lab117.Size = New System.Drawing.Size(35, 19)
        Me.Lab117.TabIndex = 1229
        Me.Lab117.Text = "117"
        Me.Lab117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab112
        '
        Me.Lab112.BackColor = System.Drawing.Color.Yellow
        Me.Lab112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab112.Location = New System.Drawing.Point(436, 896)
        Me.Lab112.Name = "Lab112"
        Me.Lab112.Size = New System.Drawing.Size(35, 19)
        Me.Lab112.TabIndex = 1228
        Me.Lab112.Text = "112"
        Me.Lab112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab111
        '
        Me.Lab111.BackColor = System.Drawing.Color.Yellow
        Me.Lab111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab111.Location = New System.Drawing.Point(436, 779)
        Me.Lab111.Name = "Lab111"
        Me.Lab111.Size = New System.Drawing.Size(35, 19)
        Me.Lab111.TabIndex = 1227
        Me.Lab111.Text = "111"
        Me.Lab111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab110
        '
        Me.Lab110.BackColor = System.Drawing.Color.Yellow
        Me.Lab110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab110.Location = New System.Drawing.Point(436, 657)
        Me.Lab110.Name = "Lab110"
        Me.Lab110.Size = New System.Drawing.Size(35, 19)
        Me.Lab110.TabIndex = 1226
        Me.Lab110.Text = "110"
        Me.Lab110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab109
        '
        Me.Lab109.BackColor = System.Drawing.Color.Yellow
        Me.Lab109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab109.Location = New System.Drawing.Point(436, 538)
        Me.Lab109.Name = "Lab109"
        Me.Lab109.Size = New System.Drawing.Size(35, 19)
        Me.Lab109.TabIndex = 1225
        Me.Lab109.Text = "109"
        Me.Lab109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab108
        '
        Me.Lab108.BackColor = System.Drawing.Color.Yellow
        Me.Lab108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab108.Location = New System.Drawing.Point(436, 417)
        Me.Lab108.Name = "Lab108"
        Me.Lab108.Size = New System.Drawing.Size(35, 19)
        Me.Lab108.TabIndex = 1224
        Me.Lab108.Text = "108"
        Me.Lab108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab107
        '
        Me.Lab107.BackColor = System.Drawing.Color.Yellow
        Me.Lab107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab107.Location = New System.Drawing.Point(436, 297)
        Me.Lab107.Name = "Lab107"
        Me.Lab107.Size = New System.Drawing.Size(35, 19)
        Me.Lab107.TabIndex = 1223
        Me.Lab107.Text = "107"
        Me.Lab107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab106
        '
        Me.Lab106.BackColor = System.Drawing.Color.Yellow
        Me.Lab106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab106.Location = New System.Drawing.Point(436, 177)
        Me.Lab106.Name = "Lab106"
        Me.Lab106.Size = New System.Drawing.Size(35, 19)
        Me.Lab106.TabIndex = 1222
        Me.Lab106.Text = "106"
        Me.Lab106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab105
        '
        Me.Lab105.BackColor = System.Drawing.Color.Yellow
        Me.Lab105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab105.Location = New System.Drawing.Point(436, 57)
        Me.Lab105.Name = "Lab105"
        Me.Lab105.Size = New System.Drawing.Size(35, 19)
        Me.Lab105.TabIndex = 1221
        Me.Lab105.Text = "105"
        Me.Lab105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab96
        '
        Me.Lab96.BackColor = System.Drawing.Color.Yellow
        Me.Lab96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab96.Location = New System.Drawing.Point(338, 928)
        Me.Lab96.Name = "Lab96"
        Me.Lab96.Size = New System.Drawing.Size(28, 19)
        Me.Lab96.TabIndex = 1220
        Me.Lab96.Text = "96"
        Me.Lab96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab95
        '
        Me.Lab95.BackColor = System.Drawing.Color.Yellow
        Me.Lab95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab95.Location = New System.Drawing.Point(338, 867)
        Me.Lab95.Name = "Lab95"
        Me.Lab95.Size = New System.Drawing.Size(28, 19)
        Me.Lab95.TabIndex = 1219
        Me.Lab95.Text = "95"
        Me.Lab95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab94
        '
        Me.Lab94.BackColor = System.Drawing.Color.Yellow
        Me.Lab94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab94.Location = New System.Drawing.Point(338, 807)
        Me.Lab94.Name = "Lab94"
        Me.Lab94.Size = New System.Drawing.Size(28, 19)
        Me.Lab94.TabIndex = 1218
        Me.Lab94.Text = "94"
        Me.Lab94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab93
        '
        Me.Lab93.BackColor = System.Drawing.Color.Yellow
        Me.Lab93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab93.Location = New System.Drawing.Point(338, 748)
        Me.Lab93.Name = "Lab93"
        Me.Lab93.Size = New System.Drawing.Size(28, 19)
        Me.Lab93.TabIndex = 1217
        Me.Lab93.Text = "93"
        Me.Lab93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab92
        '
        Me.Lab92.BackColor = System.Drawing.Color.Yellow
        Me.Lab92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab92.Location = New System.Drawing.Point(338, 687)
        Me.Lab92.Name = "Lab92"
        Me.Lab92.Size = New System.Drawing.Size(28, 19)
        Me.Lab92.TabIndex = 1216
        Me.Lab92.Text = "92"
        Me.Lab92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab91
        '
        Me.Lab91.BackColor = System.Drawing.Color.Yellow
        Me.Lab91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab91.Location = New System.Drawing.Point(338, 628)
        Me.Lab91.Name = "Lab91"
        Me.Lab91.Size = New System.Drawing.Size(28, 19)
        Me.Lab91.TabIndex = 1215
        Me.Lab91.Text = "91"
        Me.Lab91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab90
        '
        Me.Lab90.BackColor = System.Drawing.Color.Yellow
        Me.Lab90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab90.Location = New System.Drawing.Point(338, 568)
        Me.Lab90.Name = "Lab90"
        Me.Lab90.Size = New System.Drawing.Size(28, 19)
        Me.Lab90.TabIndex = 1214
        Me.Lab90.Text = "90"
        Me.Lab90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab89
        '
        Me.Lab89.BackColor = System.Drawing.Color.Yellow
        Me.Lab89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab89.Location = New System.Drawing.Point(338, 507)
        Me.Lab89.Name = "Lab89"
        Me.Lab89.Size = New System.Drawing.Size(28, 19)
        Me.Lab89.TabIndex = 1213
        Me.Lab89.Text = "89"
        Me.Lab89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab88
        '
        Me.Lab88.BackColor = System.Drawing.Color.Yellow
        Me.Lab88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab88.Location = New System.Drawing.Point(338, 447)
        Me.Lab88.Name = "Lab88"
        Me.Lab88.Size = New System.Drawing.Size(28, 19)
        Me.Lab88.TabIndex = 1212
        Me.Lab88.Text = "88"
        Me.Lab88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab87
        '
        Me.Lab87.BackColor = System.Drawing.Color.Yellow
        Me.Lab87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab87.Location = New System.Drawing.Point(338, 386)
        Me.Lab87.Name = "Lab87"
        Me.Lab87.Size = New System.Drawing.Size(28, 19)
        Me.Lab87.TabIndex = 1211
        Me.Lab87.Text = "87"
        Me.Lab87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab86
        '
        Me.Lab86.BackColor = System.Drawing.Color.Yellow
        Me.Lab86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab86.Location = New System.Drawing.Point(338, 326)
        Me.Lab86.Name = "Lab86"
        Me.Lab86.Size = New System.Drawing.Size(28, 19)
        Me.Lab86.TabIndex = 1210
        Me.Lab86.Text = "86"
        Me.Lab86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab85
        '
        Me.Lab85.BackColor = System.Drawing.Color.Yellow
        Me.Lab85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab85.Location = New System.Drawing.Point(338, 266)
        Me.Lab85.Name = "Lab85"
        Me.Lab85.Size = New System.Drawing.Size(28, 19)
        Me.Lab85.TabIndex = 1209
        Me.Lab85.Text = "85"
        Me.Lab85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab84
        '
        Me.Lab84.BackColor = System.Drawing.Color.Yellow
        Me.Lab84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab84.Location = New System.Drawing.Point(338, 206)
        Me.Lab84.Name = "Lab84"
        Me.Lab84.Size = New System.Drawing.Size(28, 19)
        Me.Lab84.TabIndex = 1208
        Me.Lab84.Text = "84"
        Me.Lab84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab83
        '
        Me.Lab83.BackColor = System.Drawing.Color.Yellow
        Me.Lab83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab83.Location = New System.Drawing.Point(338, PlusPourIDCol1)
        Me.Lab83.Name = "Lab83"
        Me.Lab83.Size = New System.Drawing.Size(28, 19)
        Me.Lab83.TabIndex = 1207
        Me.Lab83.Text = "83"
        Me.Lab83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab82
        '
        Me.Lab82.BackColor = System.Drawing.Color.Yellow
        Me.Lab82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab82.Location = New System.Drawing.Point(338, 86)
        Me.Lab82.Name = "Lab82"
        Me.Lab82.Size = New System.Drawing.Size(28, 19)
        Me.Lab82.TabIndex = 1206
        Me.Lab82.Text = "82"
        Me.Lab82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab81
        '
        Me.Lab81.BackColor = System.Drawing.Color.Yellow
        Me.Lab81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab81.Location = New System.Drawing.Point(338, 25)
        Me.Lab81.Name = "Lab81"
        Me.Lab81.Size = New System.Drawing.Size(28, 19)
        Me.Lab81.TabIndex = 1205
        Me.Lab81.Text = "81"
        Me.Lab81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab64
        '
        Me.Lab64.BackColor = System.Drawing.Color.Yellow
        Me.Lab64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab64.Location = New System.Drawing.Point(218, 945)
        Me.Lab64.Name = "Lab64"
        Me.Lab64.Size = New System.Drawing.Size(28, 19)
        Me.Lab64.TabIndex = 1204
        Me.Lab64.Text = "64"
        Me.Lab64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab63
        '
        Me.Lab63.BackColor = System.Drawing.Color.Yellow
        Me.Lab63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab63.Location = New System.Drawing.Point(218, 914)
        Me.Lab63.Name = "Lab63"
        Me.Lab63.Size = New System.Drawing.Size(28, 19)
        Me.Lab63.TabIndex = 1203
        Me.Lab63.Text = "63"
        Me.Lab63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab62
        '
        Me.Lab62.BackColor = System.Drawing.Color.Yellow
        Me.Lab62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab62.Location = New System.Drawing.Point(218, 884)
        Me.Lab62.Name = "Lab62"
        Me.Lab62.Size = New System.Drawing.Size(28, 19)
        Me.Lab62.TabIndex = 1202
        Me.Lab62.Text = "62"
        Me.Lab62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab61
        '
        Me.Lab61.BackColor = System.Drawing.Color.Yellow
        Me.Lab61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab61.Location = New System.Drawing.Point(218, 852)
        Me.Lab61.Name = "Lab61"
        Me.Lab61.Size = New System.Drawing.Size(28, 19)
        Me.Lab61.TabIndex = 1201
        Me.Lab61.Text = "61"
        Me.Lab61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab60
        '
        Me.Lab60.BackColor = System.Drawing.Color.Yellow
        Me.Lab60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab60.Location = New System.Drawing.Point(218, 824)
        Me.Lab60.Name = "Lab60"
        Me.Lab60.Size = New System.Drawing.Size(28, 19)
        Me.Lab60.TabIndex = 1200
        Me.Lab60.Text = "60"
        Me.Lab60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab59
        '
        Me.Lab59.BackColor = System.Drawing.Color.Yellow
        Me.Lab59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab59.Location = New System.Drawing.Point(218, 792)
        Me.Lab59.Name = "Lab59"
        Me.Lab59.Size = New System.Drawing.Size(28, 19)
        Me.Lab59.TabIndex = 1199
        Me.Lab59.Text = "59"
        Me.Lab59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab58
        '
        Me.Lab58.BackColor = System.Drawing.Color.Yellow
        Me.Lab58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab58.Location = New System.Drawing.Point(218, 764)
        Me.Lab58.Name = "Lab58"
        Me.Lab58.Size = New System.Drawing.Size(28, 19)
        Me.Lab58.TabIndex = 1198
        Me.Lab58.Text = "58"
        Me.Lab58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab57
        '
        Me.Lab57.BackColor = System.Drawing.Color.Yellow
        Me.Lab57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab57.Location = New System.Drawing.Point(218, 732)
        Me.Lab57.Name = "Lab57"
        Me.Lab57.Size = New System.Drawing.Size(28, 19)
        Me.Lab57.TabIndex = 1197
        Me.Lab57.Text = "57"
        Me.Lab57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab56
        '
        Me.Lab56.BackColor = System.Drawing.Color.Yellow
        Me.Lab56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab56.Location = New System.Drawing.Point(218, 704)
        Me.Lab56.Name = "Lab56"
        Me.Lab56.Size = New System.Drawing.Size(28, 19)
        Me.Lab56.TabIndex = 1196
        Me.Lab56.Text = "56"
        Me.Lab56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab55
        '
        Me.Lab55.BackColor = System.Drawing.Color.Yellow
        Me.Lab55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab55.Location = New System.Drawing.Point(218, 672)
        Me.Lab55.Name = "Lab55"
        Me.Lab55.Size = New System.Drawing.Size(28, 19)
        Me.Lab55.TabIndex = 1195
        Me.Lab55.Text = "55"
        Me.Lab55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab54
        '
        Me.Lab54.BackColor = System.Drawing.Color.Yellow
        Me.Lab54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab54.Location = New System.Drawing.Point(218, 644)
        Me.Lab54.Name = "Lab54"
        Me.Lab54.Size = New System.Drawing.Size(28, 19)
        Me.Lab54.TabIndex = 1194
        Me.Lab54.Text = "54"
        Me.Lab54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab53
        '
        Me.Lab53.BackColor = System.Drawing.Color.Yellow
        Me.Lab53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab53.Location = New System.Drawing.Point(218, 611)
        Me.Lab53.Name = "Lab53"
        Me.Lab53.Size = New System.Drawing.Size(28, 19)
        Me.Lab53.TabIndex = 1193
        Me.Lab53.Text = "53"
        Me.Lab53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab52
        '
        Me.Lab52.BackColor = System.Drawing.Color.Yellow
        Me.Lab52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab52.Location = New System.Drawing.Point(218, 584)
        Me.Lab52.Name = "Lab52"
        Me.Lab52.Size = New System.Drawing.Size(28, 19)
        Me.Lab52.TabIndex = 1192
        Me.Lab52.Text = "52"
        Me.Lab52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab51
        '
        Me.Lab51.BackColor = System.Drawing.Color.Yellow
        Me.Lab51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab51.Location = New System.Drawing.Point(218, 552)
        Me.Lab51.Name = "Lab51"
        Me.Lab51.Size = New System.Drawing.Size(28, 19)
        Me.Lab51.TabIndex = 1191
        Me.Lab51.Text = "51"
        Me.Lab51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab50
        '
        Me.Lab50.BackColor = System.Drawing.Color.Yellow
        Me.Lab50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab50.Location = New System.Drawing.Point(218, 524)
        Me.Lab50.Name = "Lab50"
        Me.Lab50.Size = New System.Drawing.Size(28, 19)
        Me.Lab50.TabIndex = 1190
        Me.Lab50.Text = "50"
        Me.Lab50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab49
        '
        Me.Lab49.BackColor = System.Drawing.Color.Yellow
        Me.Lab49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab49.Location = New System.Drawing.Point(218, 492)
        Me.Lab49.Name = "Lab49"
        Me.Lab49.Size = New System.Drawing.Size(28, 19)
        Me.Lab49.TabIndex = 1189
        Me.Lab49.Text = "49"
        Me.Lab49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab48
        '
        Me.Lab48.BackColor = System.Drawing.Color.Yellow
        Me.Lab48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab48.Location = New System.Drawing.Point(218, 464)
        Me.Lab48.Name = "Lab48"
        Me.Lab48.Size = New System.Drawing.Size(28, 19)
        Me.Lab48.TabIndex = 1188
        Me.Lab48.Text = "48"
        Me.Lab48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab47
        '
        Me.Lab47.BackColor = System.Drawing.Color.Yellow
        Me.Lab47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab47.Location = New System.Drawing.Point(218, 432)
        Me.Lab47.Name = "Lab47"
        Me.Lab47.Size = New System.Drawing.Size(28, 19)
        Me.Lab47.TabIndex = 1187
        Me.Lab47.Text = "47"
        Me.Lab47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab46
        '
        Me.Lab46.BackColor = System.Drawing.Color.Yellow
        Me.Lab46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab46.Location = New System.Drawing.Point(218, 403)
        Me.Lab46.Name = "Lab46"
        Me.Lab46.Size = New System.Drawing.Size(28, 19)
        Me.Lab46.TabIndex = 1186
        Me.Lab46.Text = "46"
        Me.Lab46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab45
        '
        Me.Lab45.BackColor = System.Drawing.Color.Yellow
        Me.Lab45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab45.Location = New System.Drawing.Point(218, 371)
        Me.Lab45.Name = "Lab45"
        Me.Lab45.Size = New System.Drawing.Size(28, 19)
        Me.Lab45.TabIndex = 1185
        Me.Lab45.Text = "45"
        Me.Lab45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab44
        '
        Me.Lab44.BackColor = System.Drawing.Color.Yellow
        Me.Lab44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab44.Location = New System.Drawing.Point(218, 343)
        Me.Lab44.Name = "Lab44"
        Me.Lab44.Size = New System.Drawing.Size(28, 19)
        Me.Lab44.TabIndex = 1184
        Me.Lab44.Text = "44"
        Me.Lab44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab43
        '
        Me.Lab43.BackColor = System.Drawing.Color.Yellow
        Me.Lab43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab43.Location = New System.Drawing.Point(218, 311)
        Me.Lab43.Name = "Lab43"
        Me.Lab43.Size = New System.Drawing.Size(28, 19)
        Me.Lab43.TabIndex = 1183
        Me.Lab43.Text = "43"
        Me.Lab43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab42
        '
        Me.Lab42.BackColor = System.Drawing.Color.Yellow
        Me.Lab42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab42.Location = New System.Drawing.Point(218, 283)
        Me.Lab42.Name = "Lab42"
        Me.Lab42.Size = New System.Drawing.Size(28, 19)
        Me.Lab42.TabIndex = 1182
        Me.Lab42.Text = "42"
        Me.Lab42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab41
        '
        Me.Lab41.BackColor = System.Drawing.Color.Yellow
        Me.Lab41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab41.Location = New System.Drawing.Point(218, 251)
        Me.Lab41.Name = "Lab41"
        Me.Lab41.Size = New System.Drawing.Size(28, 19)
        Me.Lab41.TabIndex = 1181
        Me.Lab41.Text = "41"
        Me.Lab41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab40
        '
        Me.Lab40.BackColor = System.Drawing.Color.Yellow
        Me.Lab40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab40.Location = New System.Drawing.Point(218, 223)
        Me.Lab40.Name = "Lab40"
        Me.Lab40.Size = New System.Drawing.Size(28, 19)
        Me.Lab40.TabIndex = 1180
        Me.Lab40.Text = "40"
        Me.Lab40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab39
        '
        Me.Lab39.BackColor = System.Drawing.Color.Yellow
        Me.Lab39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub
End Class
