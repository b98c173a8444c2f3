Partial Class FormTABINT128A
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.TextBox288 = New System.Windows.Forms.TextBox
        Me.TextBox287 = New System.Windows.Forms.TextBox
        Me.TextBox286 = New System.Windows.Forms.TextBox
        Me.TextBox285 = New System.Windows.Forms.TextBox
        Me.Lab122 = New System.Windows.Forms.Label
        Me.Lab121 = New System.Windows.Forms.Label
        Me.Lab116 = New System.Windows.Forms.Label
        Me.Lab115 = New System.Windows.Forms.Label
        Me.Lab114 = New System.Windows.Forms.Label
        Me.Lab113 = New System.Windows.Forms.Label
        Me.Lab104 = New System.Windows.Forms.Label
        Me.Lab103 = New System.Windows.Forms.Label
        Me.Lab102 = New System.Windows.Forms.Label
        Me.Lab101 = New System.Windows.Forms.Label
        Me.Lab100 = New System.Windows.Forms.Label
        Me.Lab99 = New System.Windows.Forms.Label
        Me.Lab98 = New System.Windows.Forms.Label
        Me.Lab97 = New System.Windows.Forms.Label
        Me.Lab80 = New System.Windows.Forms.Label
        Me.Lab79 = New System.Windows.Forms.Label
        Me.Lab78 = New System.Windows.Forms.Label
        Me.Lab77 = New System.Windows.Forms.Label
        Me.Lab76 = New System.Windows.Forms.Label
        Me.Lab75 = New System.Windows.Forms.Label
        Me.Lab74 = New System.Windows.Forms.Label
        Me.Lab73 = New System.Windows.Forms.Label
        Me.Lab72 = New System.Windows.Forms.Label
        Me.Lab71 = New System.Windows.Forms.Label
        Me.Lab70 = New System.Windows.Forms.Label
        Me.Lab69 = New System.Windows.Forms.Label
        Me.Lab68 = New System.Windows.Forms.Label
        Me.Lab67 = New System.Windows.Forms.Label
        Me.Lab66 = New System.Windows.Forms.Label
        Me.Lab65 = New System.Windows.Forms.Label
        Me.Lab32 = New System.Windows.Forms.Label
        Me.Lab31 = New System.Windows.Forms.Label
        Me.Lab30 = New System.Windows.Forms.Label
        Me.Lab29 = New System.Windows.Forms.Label
        Me.Lab28 = New System.Windows.Forms.Label
        Me.Lab27 = New System.Windows.Forms.Label
        Me.Lab26 = New System.Windows.Forms.Label
        Me.Lab25 = New System.Windows.Forms.Label
        Me.Lab24 = New System.Windows.Forms.Label
        Me.Lab23 = New System.Windows.Forms.Label
        Me.Lab22 = New System.Windows.Forms.Label
        Me.Lab21 = New System.Windows.Forms.Label
        Me.Lab20 = New System.Windows.Forms.Label
        Me.Lab19 = New System.Windows.Forms.Label
        Me.Lab18 = New System.Windows.Forms.Label
        Me.Lab17 = New System.Windows.Forms.Label
        Me.Lab16 = New System.Windows.Forms.Label
        Me.Lab15 = New System.Windows.Forms.Label
        Me.Lab14 = New System.Windows.Forms.Label
        Me.Lab13 = New System.Windows.Forms.Label
        Me.Lab12 = New System.Windows.Forms.Label
        Me.Lab11 = New System.Windows.Forms.Label
        Me.Lab10 = New System.Windows.Forms.Label
        Me.Lab9 = New System.Windows.Forms.Label
        Me.Lab8 = New System.Windows.Forms.Label
        Me.Lab7 = New System.Windows.Forms.Label
        Me.Lab6 = New System.Windows.Forms.Label
        Me.Lab5 = New System.Windows.Forms.Label
        Me.Lab4 = New System.Windows.Forms.Label
        Me.Lab3 = New System.Windows.Forms.Label
        Me.Lab2 = New System.Windows.Forms.Label
        Me.Lab1 = New System.Windows.Forms.Label
        Me.TextBox279 = New System.Windows.Forms.TextBox
        Me.TextBox277 = New System.Windows.Forms.TextBox
        Me.TextBox276 = New System.Windows.Forms.TextBox
        Me.TextBox275 = New System.Windows.Forms.TextBox
        Me.TextBox274 = New System.Windows.Forms.TextBox
        Me.TextBox273 = New System.Windows.Forms.TextBox
        Me.TextBox272 = New System.Windows.Forms.TextBox
        Me.TextBox271 = New System.Windows.Forms.TextBox
        Me.TextBox270 = New System.Windows.Forms.TextBox
        Me.TextBox269 = New System.Windows.Forms.TextBox
        Me.TextBox268 = New System.Windows.Forms.TextBox
        Me.TextBox267 = New System.Windows.Forms.TextBox
        Me.TextBox266 = New System.Windows.Forms.TextBox
        Me.TextBox265 = New System.Windows.Forms.TextBox
        Me.TextBox264 = New System.Windows.Forms.TextBox
        Me.TextBox263 = New System.Windows.Forms.TextBox
        Me.TextBox262 = New System.Windows.Forms.TextBox
        Me.TextBox261 = New System.Windows.Forms.TextBox
        Me.TextBox260 = New System.Windows.Forms.TextBox
        Me.TextBox259 = New System.Windows.Forms.TextBox
        Me.TextBox258 = New System.Windows.Forms.TextBox
        Me.TextBox257 = New System.Windows.Forms.TextBox
        Me.TextBox256 = New System.Windows.Forms.TextBox
        Me.TextBox255 = New System.Windows.Forms.TextBox
        Me.TextBox254 = New System.Windows.Forms.TextBox
        Me.TextBox253 = New System.Windows.Forms.TextBox
        Me.TextBox252 = New System.Windows.Forms.TextBox
        Me.TextBox251 = New System.Windows.Forms.TextBox
        Me.TextBox250 = New System.Windows.Forms.TextBox
        Me.TextBox249 = New System.Windows.Forms.TextBox
        Me.TextBox248 = New System.Windows.Forms.TextBox
        Me.TextBox247 = New System.Windows.Forms.TextBox
        Me.TextBox246 = New System.Windows.Forms.TextBox
        Me.TextBox245 = New System.Windows.Forms.TextBox
        Me.TextBox244 = New System.Windows.Forms.TextBox
        Me.TextBox243 = New System.Windows.Forms.TextBox
        Me.TextBox242 = New System.Windows.Forms.TextBox
        Me.TextBox241 = New System.Windows.Forms.TextBox
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.TextBox239 = New System.Windows.Forms.TextBox
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.TextBox236 = New System.Windows.Forms.TextBox
        Me.TextBox235 = New System.Windows.Forms.TextBox
        Me.TextBox234 = New System.Windows.Forms.TextBox
        Me.TextBox233 = New System.Windows.Forms.TextBox
        Me.TextBox232 = New System.Windows.Forms.TextBox
        Me.TextBox231 = New System.Windows.Forms.TextBox
        Me.TextBox230 = New System.Windows.Forms.TextBox
        Me.TextBox229 = New System.Windows.Forms.TextBox
        Me.TextBox228 = New System.Windows.Forms.TextBox
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.TextBox226 = New System.Windows.Forms.TextBox
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.TextBox219 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.TextBox208 = New System.Windows.Forms.TextBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.TextBox200 = New System.Windows.Forms.TextBox
        Me.TextBox199 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox278 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonTABPRINCIPAL = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(756, 97)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 917
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox288.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox288.Location = New System.Drawing.Point(657, 77)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(132, 14)
        Me.TextBox288.TabIndex = 915
        Me.TextBox288.Text = "TextBox288"
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox287.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.Location = New System.Drawing.Point(657, 44)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(129, 25)
        Me.TextBox287.TabIndex = 883
        Me.TextBox287.Text = "TEXT287"
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox286.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox286.Location = New System.Drawing.Point(552, 21)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(237, 14)
        Me.TextBox286.TabIndex = 882
        Me.TextBox286.Text = "TextBox286"
        Me.TextBox286.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox285.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.Location = New System.Drawing.Point(433, 1)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(356, 14)
        Me.TextBox285.TabIndex = 881
        Me.TextBox285.Text = "TextBox285"
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lab122
        '
        Me.Lab122.BackColor = System.Drawing.Color.Yellow
        Me.Lab122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab122.Location = New System.Drawing.Point(573, 715)
        Me.Lab122.Name = "Lab122"
        Me.Lab122.Size = New System.Drawing.Size(35, 19)
        Me.Lab122.TabIndex = 879
        Me.Lab122.Text = "122"
        Me.Lab122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab121
        '
        Me.Lab121.BackColor = System.Drawing.Color.Yellow
        Me.Lab121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab121.Location = New System.Drawing.Point(573, 232)
        Me.Lab121.Name = "Lab121"
        Me.Lab121.Size = New System.Drawing.Size(35, 19)
        Me.Lab121.TabIndex = 878
        Me.Lab121.Text = "121"
        Me.Lab121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab116
        '
        Me.Lab116.BackColor = System.Drawing.Color.Yellow
        Me.Lab116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab116.Location = New System.Drawing.Point(507, 835)
        Me.Lab116.Name = "Lab116"
        Me.Lab116.Size = New System.Drawing.Size(35, 19)
        Me.Lab116.TabIndex = 877
        Me.Lab116.Text = "116"
        Me.Lab116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab115
        '
        Me.Lab115.BackColor = System.Drawing.Color.Yellow
        Me.Lab115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab115.Location = New System.Drawing.Point(507, 593)
        Me.Lab115.Name = "Lab115"
        Me.Lab115.Size = New System.Drawing.Size(35, 19)
        Me.Lab115.TabIndex = 876
        Me.Lab115.Text = "115"
        Me.Lab115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab114
        '
        Me.Lab114.BackColor = System.Drawing.Color.Yellow
        Me.Lab114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab114.Location = New System.Drawing.Point(507, 353)
        Me.Lab114.Name = "Lab114"
        Me.Lab114.Size = New System.Drawing.Size(35, 19)
        Me.Lab114.TabIndex = 875
        Me.Lab114.Text = "114"
        Me.Lab114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab113
        '
        Me.Lab113.BackColor = System.Drawing.Color.Yellow
        Me.Lab113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab113.Location = New System.Drawing.Point(507, 112)
        Me.Lab113.Name = "Lab113"
        Me.Lab113.Size = New System.Drawing.Size(35, 19)
        Me.Lab113.TabIndex = 874
        Me.Lab113.Text = "113"
        Me.Lab113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab104
        '
        Me.Lab104.BackColor = System.Drawing.Color.Yellow
        Me.Lab104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab104.Location = New System.Drawing.Point(435, 891)
        Me.Lab104.Name = "Lab104"
        Me.Lab104.Size = New System.Drawing.Size(35, 19)
        Me.Lab104.TabIndex = 873
        Me.Lab104.Text = "104"
        Me.Lab104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab103
        '
        Me.Lab103.BackColor = System.Drawing.Color.Yellow
        Me.Lab103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab103.Location = New System.Drawing.Point(435, 774)
        Me.Lab103.Name = "Lab103"
        Me.Lab103.Size = New System.Drawing.Size(35, 19)
        Me.Lab103.TabIndex = 872
        Me.Lab103.Text = "103"
        Me.Lab103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab102
        '
        Me.Lab102.BackColor = System.Drawing.Color.Yellow
        Me.Lab102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab102.Location = New System.Drawing.Point(435, 652)
        Me.Lab102.Name = "Lab102"
        Me.Lab102.Size = New System.Drawing.Size(35, 19)
        Me.Lab102.TabIndex = 871
        Me.Lab102.Text = "102"
        Me.Lab102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab101
        '
        Me.Lab101.BackColor = System.Drawing.Color.Yellow
        Me.Lab101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab101.Location = New System.Drawing.Point(435, 533)
        Me.Lab101.Name = "Lab101"
        Me.Lab101.Size = New System.Drawing.Size(35, 19)
        Me.Lab101.TabIndex = 870
        Me.Lab101.Text = "101"
        Me.Lab101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab100
        '
        Me.Lab100.BackColor = System.Drawing.Color.Yellow
        Me.Lab100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab100.Location = New System.Drawing.Point(435, 412)
        Me.Lab100.Name = "Lab100"
        Me.Lab100.Size = New System.Drawing.Size(35, 19)
        Me.Lab100.TabIndex = 869
        Me.Lab100.Text = "100"
        Me.Lab100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab99
        '
        Me.Lab99.BackColor = System.Drawing.Color.Yellow
        Me.Lab99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab99.Location = New System.Drawing.Point(435, 292)
        Me.Lab99.Name = "Lab99"
        Me.Lab99.Size = New System.Drawing.Size(35, 19)
        Me.Lab99.TabIndex = 868
        Me.Lab99.Text = "99"
        Me.Lab99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab98
        '
        Me.Lab98.BackColor = System.Drawing.Color.Yellow
        Me.Lab98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab98.Location = New System.Drawing.Point(435, 172)
        Me.Lab98.Name = "Lab98"
        Me.Lab98.Size = New System.Drawing.Size(35, 19)
        Me.Lab98.TabIndex = 867
        Me.Lab98.Text = "98"
        Me.Lab98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab97
        '
        Me.Lab97.BackColor = System.Drawing.Color.Yellow
        Me.Lab97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab97.Location = New System.Drawing.Point(435, 52)
        Me.Lab97.Name = "Lab97"
        Me.Lab97.Size = New System.Drawing.Size(35, 19)
        Me.Lab97.TabIndex = 866
        Me.Lab97.Text = "97"
        Me.Lab97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab80
        '
        Me.Lab80.BackColor = System.Drawing.Color.Yellow
        Me.Lab80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab80.Location = New System.Drawing.Point(337, 923)
        Me.Lab80.Name = "Lab80"
        Me.Lab80.Size = New System.Drawing.Size(28, 19)
        Me.Lab80.TabIndex = 865
        Me.Lab80.Text = "80"
        Me.Lab80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab79
        '
        Me.Lab79.BackColor = System.Drawing.Color.Yellow
        Me.Lab79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab79.Location = New System.Drawing.Point(337, 862)
        Me.Lab79.Name = "Lab79"
        Me.Lab79.Size = New System.Drawing.Size(28, 19)
        Me.Lab79.TabIndex = 864
        Me.Lab79.Text = "79"
        Me.Lab79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab78
        '
        Me.Lab78.BackColor = System.Drawing.Color.Yellow
        Me.Lab78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab78.Location = New System.Drawing.Point(337, 802)
        Me.Lab78.Name = "Lab78"
        Me.Lab78.Size = New System.Drawing.Size(28, 19)
        Me.Lab78.TabIndex = 863
        Me.Lab78.Text = "78"
        Me.Lab78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab77
        '
        Me.Lab77.BackColor = System.Drawing.Color.Yellow
        Me.Lab77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab77.Location = New System.Drawing.Point(337, 743)
        Me.Lab77.Name = "Lab77"
        Me.Lab77.Size = New System.Drawing.Size(28, 19)
        Me.Lab77.TabIndex = 862
        Me.Lab77.Text = "77"
        Me.Lab77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab76
        '
        Me.Lab76.BackColor = System.Drawing.Color.Yellow
        Me.Lab76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab76.Location = New System.Drawing.Point(337, 682)
        Me.Lab76.Name = "Lab76"
        Me.Lab76.Size = New System.Drawing.Size(28, 19)
        Me.Lab76.TabIndex = 861
        Me.Lab76.Text = "76"
        Me.Lab76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab75
        '
        Me.Lab75.BackColor = System.Drawing.Color.Yellow
        Me.Lab75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab75.Location = New System.Drawing.Point(337, 623)
        Me.Lab75.Name = "Lab75"
        Me.Lab75.Size = New System.Drawing.Size(28, 19)
        Me.Lab75.TabIndex = 860
        Me.Lab75.Text = "75"
        Me.Lab75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab74
        '
        Me.Lab74.BackColor = System.Drawing.Color.Yellow
        Me.Lab74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab74.Location = New System.Drawing.Point(337, 563)
        Me.Lab74.Name = "Lab74"
        Me.Lab74.Size = New System.Drawing.Size(28, 19)
        Me.Lab74.TabIndex = 859
        Me.Lab74.Text = "74"
        Me.Lab74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab73
        '
        Me.Lab73.BackColor = System.Drawing.Color.Yellow
        Me.Lab73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab73.Location = New System.Drawing.Point(337, 502)
        Me.Lab73.Name = "Lab73"
        Me.Lab73.Size = New System.Drawing.Size(28, 19)
        Me.Lab73.TabIndex = 858
        Me.Lab73.Text = "73"
        Me.Lab73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab72
        '
        Me.Lab72.BackColor = System.Drawing.Color.Yellow
        Me.Lab72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab72.Location = New System.Drawing.Point(337, 442)
        Me.Lab72.Name = "Lab72"
        Me.Lab72.Size = New System.Drawing.Size(28, 19)
        Me.Lab72.TabIndex = 857
        Me.Lab72.Text = "72"
        Me.Lab72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab71
        '
        Me.Lab71.BackColor = System.Drawing.Color.Yellow
        Me.Lab71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab71.Location = New System.Drawing.Point(337, 381)
        Me.Lab71.Name = "Lab71"
        Me.Lab71.Size = New System.Drawing.Size(28, 19)
        Me.Lab71.TabIndex = 856
        Me.Lab71.Text = "71"
        Me.Lab71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab70
        '
        Me.Lab70.BackColor = System.Drawing.Color.Yellow
        Me.Lab70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab70.Location = New System.Drawing.Point(337, 321)
        Me.Lab70.Name = "Lab70"
        Me.Lab70.Size = New System.Drawing.Size(28, 19)
        Me.Lab70.TabIndex = 855
        Me.Lab70.Text = "70"
        Me.Lab70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab69
        '
        Me.Lab69.BackColor = System.Drawing.Color.Yellow
        Me.Lab69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab69.Location = New System.Drawing.Point(337, 261)
        Me.Lab69.Name = "Lab69"
        Me.Lab69.Size = New System.Drawing.Size(28, 19)
        Me.Lab69.TabIndex = 854
        Me.Lab69.Text = "69"
        Me.Lab69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab68
        '
        Me.Lab68.BackColor = System.Drawing.Color.Yellow
        Me.Lab68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab68.Location = New System.Drawing.Point(337, 201)
        Me.Lab68.Name = "Lab68"
        Me.Lab68.Size = New System.Drawing.Size(28, 19)
        Me.Lab68.TabIndex = 853
        Me.Lab68.Text = "68"
        Me.Lab68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab67
        '
        Me.Lab67.BackColor = System.Drawing.Color.Yellow
        Me.Lab67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab67.Location = New System.Drawing.Point(337, 140)
        Me.Lab67.Name = "Lab67"
        Me.Lab67.Size = New System.Drawing.Size(28, 19)
        Me.Lab67.TabIndex = 852
        Me.Lab67.Text = "67"
        Me.Lab67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab66
        '
        Me.Lab66.BackColor = System.Drawing.Color.Yellow
        Me.Lab66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab66.Location = New System.Drawing.Point(337, 81)
        Me.Lab66.Name = "Lab66"
        Me.Lab66.Size = New System.Drawing.Size(28, 19)
        Me.Lab66.TabIndex = 851
        Me.Lab66.Text = "66"
        Me.Lab66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab65
        '
        Me.Lab65.BackColor = System.Drawing.Color.Yellow
        Me.Lab65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab65.Location = New System.Drawing.Point(337, 20)
        Me.Lab65.Name = "Lab65"
        Me.Lab65.Size = New System.Drawing.Size(28, 19)
        Me.Lab65.TabIndex = 850
        Me.Lab65.Text = "65"
        Me.Lab65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab32
        '
        Me.Lab32.BackColor = System.Drawing.Color.Yellow
        Me.Lab32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab32.Location = New System.Drawing.Point(217, 940)
        Me.Lab32.Name = "Lab32"
        Me.Lab32.Size = New System.Drawing.Size(28, 19)
        Me.Lab32.TabIndex = 849
        Me.Lab32.Text = "32"
        Me.Lab32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab31
        '
        Me.Lab31.BackColor = System.Drawing.Color.Yellow
        Me.Lab31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab31.Location = New System.Drawing.Point(217, 909)
        Me.Lab31.Name = "Lab31"
        Me.Lab31.Size = New System.Drawing.Size(28, 19)
        Me.Lab31.TabIndex = 848
        Me.Lab31.Text = "31"
        Me.Lab31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab30
        '
        Me.Lab30.BackColor = System.Drawing.Color.Yellow
        Me.Lab30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab30.Location = New System.Drawing.Point(217, 879)
        Me.Lab30.Name = "Lab30"
        Me.Lab30.Size = New System.Drawing.Size(28, 19)
        Me.Lab30.TabIndex = 847
        Me.Lab30.Text = "30"
        Me.Lab30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab29
        '
        Me.Lab29.BackColor = System.Drawing.Color.Yellow
        Me.Lab29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab29.Location = New System.Drawing.Point(217, 847)
        Me.Lab29.Name = "Lab29"
        Me.Lab29.Size = New System.Drawing.Size(28, 19)
        Me.Lab29.TabIndex = 846
        Me.Lab29.Text = "29"
        Me.Lab29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab28
        '
        Me.Lab28.BackColor = System.Drawing.Color.Yellow
        Me.Lab28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab28.Location = New System.Drawing.Point(217, 819)
        Me.Lab28.Name = "Lab28"
        Me.Lab28.Size = New System.Drawing.Size(28, 19)
        Me.Lab28.TabIndex = 845
        Me.Lab28.Text = "28"
        Me.Lab28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab27
        '
        Me.Lab27.BackColor = System.Drawing.Color.Yellow
        Me.Lab27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab27.Location = New System.Drawing.Point(217, 787)
        Me.Lab27.Name = "Lab27"
        Me.Lab27.Size = New System.Drawing.Size(28, 19)
        Me.Lab27.TabIndex = 844
        Me.Lab27.Text = "27"
        Me.Lab27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab26
        '
        Me.Lab26.BackColor = System.Drawing.Color.Yellow
        Me.Lab26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab26.Location = New System.Drawing.Point(217, 759)
        Me.Lab26.Name = "Lab26"
        Me.Lab26.Size = New System.Drawing.Size(28, 19)
        Me.Lab26.TabIndex = 843
        Me.Lab26.Text = "26"
        Me.Lab26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab25
        '
        Me.Lab25.BackColor = System.Drawing.Color.Yellow
        Me.Lab25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab25.Location = New System.Drawing.Point(217, 727)
        Me.Lab25.Name = "Lab25"
        Me.Lab25.Size = New System.Drawing.Size(28, 19)
        Me.Lab25.TabIndex = 842
        Me.Lab25.Text = "25"
        Me.Lab25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab24
        '
        Me.Lab24.BackColor = System.Drawing.Color.Yellow
        Me.Lab24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab24.Location = New System.Drawing.Point(217, 699)
        Me.Lab24.Name = "Lab24"
        Me.Lab24.Size = New System.Drawing.Size(28, 19)
        Me.Lab24.TabIndex = 841
        Me.Lab24.Text = "24"
        Me.Lab24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab23
        '
        Me.Lab23.BackColor = System.Drawing.Color.Yellow
        Me.Lab23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab23.Location = New System.Drawing.Point(217, 667)
        Me.Lab23.Name = "Lab23"
        Me.Lab23.Size = New System.Drawing.Size(28, 19)
        Me.Lab23.TabIndex = 840
        Me.Lab23.Text = "23"
        Me.Lab23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab22
        '
        Me.Lab22.BackColor = System.Drawing.Color.Yellow
        Me.Lab22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab22.Location = New System.Drawing.Point(217, 639)
        Me.Lab22.Name = "Lab22"
        Me.Lab22.Size = New System.Drawing.Size(28, 19)
        Me.Lab22.TabIndex = 839
        Me.Lab22.Text = "22"
        Me.Lab22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab21
        '
        Me.Lab21.BackColor = System.Drawing.Color.Yellow
        Me.Lab21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab21.Location = New System.Drawing.Point(217, 606)
        Me.Lab21.Name = "Lab21"
        Me.Lab21.Size = New System.Drawing.Size(28, 19)
        Me.Lab21.TabIndex = 838
        Me.Lab21.Text = "21"
        Me.Lab21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab20
        '
        Me.Lab20.BackColor = System.Drawing.Color.Yellow
        Me.Lab20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab20.Location = New System.Drawing.Point(217, 579)
        Me.Lab20.Name = "Lab20"
        Me.Lab20.Size = New System.Drawing.Size(28, 19)
        Me.Lab20.TabIndex = 837
        Me.Lab20.Text = "20"
        Me.Lab20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab19
        '
        Me.Lab19.BackColor = System.Drawing.Color.Yellow
        Me.Lab19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab19.Location = New System.Drawing.Point(217, 547)
        Me.Lab19.Name = "Lab19"
        Me.Lab19.Size = New System.Drawing.Size(28, 19)
        Me.Lab19.TabIndex = 836
        Me.Lab19.Text = "19"
        Me.Lab19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab18
        '
        Me.Lab18.BackColor = System.Drawing.Color.Yellow
        Me.Lab18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab18.Location = New System.Drawing.Point(217, 519)
        Me.Lab18.Name = "Lab18"
        Me.Lab18.Size = New System.Drawing.Size(28, 19)
        Me.Lab18.TabIndex = 835
        Me.Lab18.Text = "18"
        Me.Lab18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab17
        '
        Me.Lab17.BackColor = System.Drawing.Color.Yellow
        Me.Lab17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab17.Location = New System.Drawing.Point(217, 487)
        Me.Lab17.Name = "Lab17"
        Me.Lab17.Size = New System.Drawing.Size(28, 19)
        Me.Lab17.TabIndex = 834
        Me.Lab17.Text = "17"
        Me.Lab17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab16
        '
        Me.Lab16.BackColor = System.Drawing.Color.Yellow
        Me.Lab16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab16.Location = New System.Drawing.Point(217, 459)
        Me.Lab16.Name = "Lab16"
        Me.Lab16.Size = New System.Drawing.Size(28, 19)
        Me.Lab16.TabIndex = 833
        Me.Lab16.Text = "16"
        Me.Lab16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab15
        '
        Me.Lab15.BackColor = System.Drawing.Color.Yellow
        Me.Lab15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab15.Location = New System.Drawing.Point(217, 427)
        Me.Lab15.Name = "Lab15"
        Me.Lab15.Size = New System.Drawing.Size(28, 19)
        Me.Lab15.TabIndex = 832
        Me.Lab15.Text = "15"
        Me.Lab15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab14
        '
        Me.Lab14.BackColor = System.Drawing.Color.Yellow
        Me.Lab14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab14.Location = New System.Drawing.Point(217, 398)
        Me.Lab14.Name = "Lab14"
        Me.Lab14.Size = New System.Drawing.Size(28, 19)
        Me.Lab14.TabIndex = 831
        Me.Lab14.Text = "14"
        Me.Lab14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab13
        '
        Me.Lab13.BackColor = System.Drawing.Color.Yellow
        Me.Lab13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab13.Location = New System.Drawing.Point(217, 366)
        Me.Lab13.Name = "Lab13"
        Me.Lab13.Size = New System.Drawing.Size(28, 19)
        Me.Lab13.TabIndex = 830
        Me.Lab13.Text = "13"
        Me.Lab13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab12
        '
        Me.Lab12.BackColor = System.Drawing.Color.Yellow
        Me.Lab12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab12.Location = New System.Drawing.Point(217, 338)
        Me.Lab12.Name = "Lab12"
        Me.Lab12.Size = New System.Drawing.Size(28, 19)
        Me.Lab12.TabIndex = 829
        Me.Lab12.Text = "12"
        Me.Lab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab11
        '
        Me.Lab11.BackColor = System.Drawing.Color.Yellow
        Me.Lab11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab11.Location = New System.Drawing.Point(217, 306)
        Me.Lab11.Name = "Lab11"
        Me.Lab11.Size = New System.Drawing.Size(28, 19)
        Me.Lab11.TabIndex = 828
        Me.Lab11.Text = "11"
        Me.Lab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab10
        '
        Me.Lab10.BackColor = System.Drawing.Color.Yellow
        Me.Lab10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab10.Location = New System.Drawing.Point(217, 278)
        Me.Lab10.Name = "Lab10"
        Me.Lab10.Size = New System.Drawing.Size(28, 19)
        Me.Lab10.TabIndex = 827
        Me.Lab10.Text = "10"
        Me.Lab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab9
        '
        Me.Lab9.BackColor = System.Drawing.Color.Yellow
        Me.Lab9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab9.Location = New System.Drawing.Point(217, 246)
        Me.Lab9.Name = "Lab9"
        Me.Lab9.Size = New System.Drawing.Size(28, 19)
        Me.Lab9.TabIndex = 826
        Me.Lab9.Text = "9"
        Me.Lab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab8
        '
        Me.Lab8.BackColor = System.Drawing.Color.Yellow
        Me.Lab8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab8.Location = New System.Drawing.Point(217, 218)
        Me.Lab8.Name = "Lab8"
        Me.Lab8.Size = New System.Drawing.Size(28, 19)
        Me.Lab8.TabIndex = 825
        Me.Lab8.Text = "8"
        Me.Lab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab7
        '
        Me.Lab7.BackColor = System.Drawing.Color.Yellow
        Me.Lab7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab7.Location = New System.Drawing.Point(217, 186)
        Me.Lab7.Name = "Lab7"
        Me.Lab7.Size = New System.Drawing.Size(28, 19)
        Me.Lab7.TabIndex = 824
        Me.Lab7.Text = "7"
        Me.Lab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab6
        '
        Me.Lab6.BackColor = System.Drawing.Color.Yellow
        Me.Lab6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
