' Plain layout written for the build: the controls that this form's code and callers use. Terminal links it too: the declarations stand in Form64SRF.Fields.vb (Terminal keeps its own), the events are joined by the Handles clauses of the code pieces.
Partial Class Form64SRF

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form64SRF))
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.ButtonRepêchage = New System.Windows.Forms.Button
        Me.LabClassement = New System.Windows.Forms.Label
        Me.LabRepechage = New System.Windows.Forms.Label
        Me.LabVainqueur = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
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
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.LabelTableau = New System.Windows.Forms.Label
        Me.Labelc3d = New System.Windows.Forms.Label
        Me.Labelc5d = New System.Windows.Forms.Label
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.Pict_loupe = New System.Windows.Forms.PictureBox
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
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(628, 140)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(40, 40)
        Me.ButRéseau.Text = "Réseau"
        Me.ButRéseau.Visible = False
        Me.ButRéseau.TabIndex = 0
        '
        'ButtonRepêchage
        '
        Me.ButtonRepêchage.Location = New System.Drawing.Point(672, 140)
        Me.ButtonRepêchage.Name = "ButtonRepêchage"
        Me.ButtonRepêchage.Size = New System.Drawing.Size(40, 40)
        Me.ButtonRepêchage.Text = "ButtonRepêchage"
        Me.ButtonRepêchage.TabIndex = 1
        '
        'LabClassement
        '
        Me.LabClassement.Location = New System.Drawing.Point(628, 18)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(90, 11)
        Me.LabClassement.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.LabClassement.TabIndex = 2
        '
        'LabRepechage
        '
        Me.LabRepechage.Location = New System.Drawing.Point(216, 3)
        Me.LabRepechage.Name = "LabRepechage"
        Me.LabRepechage.Size = New System.Drawing.Size(360, 14)
        Me.LabRepechage.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.LabRepechage.TabIndex = 3
        '
        'LabVainqueur
        '
        Me.LabVainqueur.Location = New System.Drawing.Point(628, 300)
        Me.LabVainqueur.Name = "LabVainqueur"
        Me.LabVainqueur.Size = New System.Drawing.Size(90, 11)
        Me.LabVainqueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.LabVainqueur.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(90, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 9)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label1.Text = "1"
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(90, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 9)
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label2.Text = "2"
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(90, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 9)
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label3.Text = "3"
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(90, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 9)
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label4.Text = "4"
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(90, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 9)
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label5.Text = "5"
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(90, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 9)
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label6.Text = "6"
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(90, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 9)
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label7.Text = "7"
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(90, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 9)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label8.Text = "8"
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(90, 178)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 9)
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label9.Text = "9"
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(90, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 9)
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label10.Text = "10"
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(90, 214)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 9)
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label11.Text = "11"
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(90, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 9)
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label12.Text = "12"
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(90, 250)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 9)
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label13.Text = "13"
        Me.Label13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label13.TabIndex = 17
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(90, 268)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 9)
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label14.Text = "14"
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(90, 286)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 9)
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label15.Text = "15"
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.TabIndex = 19
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(90, 304)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 9)
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label16.Text = "16"
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(90, 322)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 9)
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label17.Text = "17"
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(90, 340)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 9)
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label18.Text = "18"
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.TabIndex = 22
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(90, 358)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 9)
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label19.Text = "19"
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.TabIndex = 23
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(90, 376)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 9)
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label20.Text = "20"
        Me.Label20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label20.TabIndex = 24
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(90, 394)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 9)
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label21.Text = "21"
        Me.Label21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label21.TabIndex = 25
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(90, 412)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 9)
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label22.Text = "22"
        Me.Label22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label22.TabIndex = 26
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(90, 430)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 9)
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label23.Text = "23"
        Me.Label23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label23.TabIndex = 27
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(90, 448)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 9)
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label24.Text = "24"
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.TabIndex = 28
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(90, 466)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 9)
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label25.Text = "25"
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.TabIndex = 29
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(90, 484)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 9)
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label26.Text = "26"
        Me.Label26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label26.TabIndex = 30
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(90, 502)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 9)
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label27.Text = "27"
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.TabIndex = 31
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(90, 520)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 9)
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label28.Text = "28"
        Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label28.TabIndex = 32
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(90, 538)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(14, 9)
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label29.Text = "29"
        Me.Label29.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label29.TabIndex = 33
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(90, 556)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 9)
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label30.Text = "30"
        Me.Label30.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label30.TabIndex = 34
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(90, 574)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(14, 9)
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label31.Text = "31"
        Me.Label31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.TabIndex = 35
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(90, 592)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 9)
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label32.Text = "32"
        Me.Label32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label32.TabIndex = 36
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(194, 43)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(14, 9)
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label33.Text = "33"
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.TabIndex = 37
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(194, 79)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 9)
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label34.Text = "34"
        Me.Label34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label34.TabIndex = 38
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(194, 115)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 9)
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label35.Text = "35"
        Me.Label35.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label35.TabIndex = 39
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(194, 151)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 9)
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label36.Text = "36"
        Me.Label36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label36.TabIndex = 40
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(194, 187)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(14, 9)
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label37.Text = "37"
        Me.Label37.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label37.TabIndex = 41
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(194, 223)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(14, 9)
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label38.Text = "38"
        Me.Label38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label38.TabIndex = 42
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(194, 259)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(14, 9)
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label39.Text = "39"
        Me.Label39.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label39.TabIndex = 43
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(194, 295)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(14, 9)
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label40.Text = "40"
        Me.Label40.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label40.TabIndex = 44
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(194, 331)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(14, 9)
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label41.Text = "41"
        Me.Label41.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label41.TabIndex = 45
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(194, 367)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(14, 9)
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label42.Text = "42"
        Me.Label42.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label42.TabIndex = 46
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(194, 403)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(14, 9)
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label43.Text = "43"
        Me.Label43.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label43.TabIndex = 47
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(194, 439)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(14, 9)
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label44.Text = "44"
        Me.Label44.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label44.TabIndex = 48
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(194, 475)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(14, 9)
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label45.Text = "45"
        Me.Label45.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label45.TabIndex = 49
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(194, 511)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(14, 9)
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label46.Text = "46"
        Me.Label46.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label46.TabIndex = 50
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(194, 547)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 9)
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label47.Text = "47"
        Me.Label47.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label47.TabIndex = 51
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(194, 583)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(14, 9)
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label48.Text = "48"
        Me.Label48.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label48.TabIndex = 52
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(298, 61)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(14, 9)
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label49.Text = "49"
        Me.Label49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label49.TabIndex = 53
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(298, 133)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(14, 9)
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label50.Text = "50"
        Me.Label50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label50.TabIndex = 54
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(298, 205)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(14, 9)
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label51.Text = "51"
        Me.Label51.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label51.TabIndex = 55
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(298, 277)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(14, 9)
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label52.Text = "52"
        Me.Label52.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label52.TabIndex = 56
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(298, 349)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(14, 9)
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label53.Text = "53"
        Me.Label53.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label53.TabIndex = 57
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(298, 421)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 9)
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label54.Text = "54"
        Me.Label54.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label54.TabIndex = 58
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(298, 493)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(14, 9)
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label55.Text = "55"
        Me.Label55.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label55.TabIndex = 59
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(298, 565)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 9)
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label56.Text = "56"
        Me.Label56.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label56.TabIndex = 60
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(402, 97)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(14, 9)
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label57.Text = "57"
        Me.Label57.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label57.TabIndex = 61
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(402, 241)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(14, 9)
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label58.Text = "58"
        Me.Label58.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label58.TabIndex = 62
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(402, 385)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(14, 9)
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label59.Text = "59"
        Me.Label59.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label59.TabIndex = 63
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(402, 529)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 9)
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label60.Text = "60"
        Me.Label60.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label60.TabIndex = 64
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(506, 169)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(14, 9)
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label61.Text = "61"
        Me.Label61.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label61.TabIndex = 65
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(506, 457)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(14, 9)
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label62.Text = "62"
        Me.Label62.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label62.TabIndex = 66
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(610, 93)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 9)
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label63.Text = "63"
        Me.Label63.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label63.TabIndex = 67
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(610, 75)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(18, 10)
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label64.Text = "64"
        Me.Label64.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label64.TabIndex = 68
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(610, 313)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(18, 10)
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Label71.Text = "71"
        Me.Label71.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label71.TabIndex = 69
        '
        'LabelTableau
        '
        Me.LabelTableau.Location = New System.Drawing.Point(4, 3)
        Me.LabelTableau.Name = "LabelTableau"
        Me.LabelTableau.Size = New System.Drawing.Size(90, 11)
        Me.LabelTableau.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.LabelTableau.TabIndex = 70
        '
        'Labelc3d
        '
        Me.Labelc3d.Location = New System.Drawing.Point(388, 578)
        Me.Labelc3d.Name = "Labelc3d"
        Me.Labelc3d.Size = New System.Drawing.Size(90, 11)
        Me.Labelc3d.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Labelc3d.TabIndex = 71
        '
        'Labelc5d
        '
        Me.Labelc5d.Location = New System.Drawing.Point(484, 578)
        Me.Labelc5d.Name = "Labelc5d"
        Me.Labelc5d.Size = New System.Drawing.Size(90, 11)
        Me.Labelc5d.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.Labelc5d.TabIndex = 72
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.Location = New System.Drawing.Point(628, 184)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(40, 40)
        Me.PictPrintIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictPrintIcon.TabIndex = 73
        '
        'Pict_loupe
        '
        Me.Pict_loupe.Location = New System.Drawing.Point(672, 184)
        Me.Pict_loupe.Name = "Pict_loupe"
        Me.Pict_loupe.Size = New System.Drawing.Size(40, 40)
        Me.Pict_loupe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_loupe.Image = CType(resources.GetObject("Pict_loupe.Image"), System.Drawing.Image)
        Me.Pict_loupe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_loupe.TabIndex = 74
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(86, 9)
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.TabIndex = 75
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(4, 39)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(86, 9)
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.TabIndex = 76
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(4, 48)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(86, 9)
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.TabIndex = 77
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(4, 57)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(86, 9)
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.TabIndex = 78
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(4, 66)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(86, 9)
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.TabIndex = 79
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(4, 75)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(86, 9)
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.TabIndex = 80
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(4, 84)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(86, 9)
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.TabIndex = 81
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(4, 93)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(86, 9)
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.TabIndex = 82
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(4, 102)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(86, 9)
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.TabIndex = 83
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(4, 111)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(86, 9)
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.TabIndex = 84
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(4, 120)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(86, 9)
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.TabIndex = 85
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(4, 129)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(86, 9)
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.TabIndex = 86
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(4, 138)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(86, 9)
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.TabIndex = 87
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(4, 147)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(86, 9)
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.TabIndex = 88
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(4, 156)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(86, 9)
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.TabIndex = 89
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(4, 165)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(86, 9)
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.TabIndex = 90
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(4, 174)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(86, 9)
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.TabIndex = 91
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(4, 183)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(86, 9)
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.TabIndex = 92
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(4, 192)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(86, 9)
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.TabIndex = 93
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(4, 201)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(86, 9)
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.TabIndex = 94
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(4, 210)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(86, 9)
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.TabIndex = 95
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(4, 219)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(86, 9)
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.TabIndex = 96
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(4, 228)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(86, 9)
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.TabIndex = 97
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(4, 237)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(86, 9)
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.TabIndex = 98
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(4, 246)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(86, 9)
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.TabIndex = 99
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(4, 255)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(86, 9)
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.TabIndex = 100
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(4, 264)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(86, 9)
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.TabIndex = 101
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(4, 273)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(86, 9)
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.TabIndex = 102
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(4, 282)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(86, 9)
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.TabIndex = 103
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(4, 291)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(86, 9)
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.TabIndex = 104
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(4, 300)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(86, 9)
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.TabIndex = 105
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(4, 309)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(86, 9)
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.TabIndex = 106
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(4, 318)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(86, 9)
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.TabIndex = 107
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(4, 327)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(86, 9)
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.TabIndex = 108
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(4, 336)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(86, 9)
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.TabIndex = 109
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(4, 345)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(86, 9)
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.TabIndex = 110
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(4, 354)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(86, 9)
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.TabIndex = 111
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(4, 363)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(86, 9)
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.TabIndex = 112
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(4, 372)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(86, 9)
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.TabIndex = 113
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(4, 381)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(86, 9)
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.TabIndex = 114
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(4, 390)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(86, 9)
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.TabIndex = 115
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(4, 399)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(86, 9)
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.TabIndex = 116
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(4, 408)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(86, 9)
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.TabIndex = 117
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(4, 417)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(86, 9)
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.TabIndex = 118
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(4, 426)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(86, 9)
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.TabIndex = 119
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(4, 435)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(86, 9)
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.TabIndex = 120
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(4, 444)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(86, 9)
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.TabIndex = 121
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(4, 453)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(86, 9)
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.TabIndex = 122
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(4, 462)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(86, 9)
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.TabIndex = 123
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(4, 471)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(86, 9)
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.TabIndex = 124
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(4, 480)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(86, 9)
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.TabIndex = 125
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(4, 489)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(86, 9)
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.TabIndex = 126
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(4, 498)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(86, 9)
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.TabIndex = 127
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(4, 507)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(86, 9)
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox54.TabIndex = 128
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(4, 516)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(86, 9)
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.TabIndex = 129
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(4, 525)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(86, 9)
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.TabIndex = 130
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(4, 534)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(86, 9)
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.TabIndex = 131
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(4, 543)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(86, 9)
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.TabIndex = 132
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(4, 552)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(86, 9)
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.TabIndex = 133
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(4, 561)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(86, 9)
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.TabIndex = 134
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(4, 570)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(86, 9)
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.TabIndex = 135
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(4, 579)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(86, 9)
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.TabIndex = 136
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(4, 588)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(86, 9)
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.TabIndex = 137
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(4, 597)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(86, 9)
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.TabIndex = 138
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(108, 34)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(100, 9)
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.TabIndex = 139
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(108, 52)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(100, 9)
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.TabIndex = 140
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(108, 70)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(100, 9)
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.TabIndex = 141
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(108, 88)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(100, 9)
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.TabIndex = 142
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(108, 106)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(100, 9)
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.TabIndex = 143
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(108, 124)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(100, 9)
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.TabIndex = 144
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(108, 142)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(100, 9)
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.TabIndex = 145
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(108, 160)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(100, 9)
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.TabIndex = 146
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(108, 178)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(100, 9)
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.TabIndex = 147
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(108, 196)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(100, 9)
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.TabIndex = 148
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(108, 214)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(100, 9)
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.TabIndex = 149
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(108, 232)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(100, 9)
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.TabIndex = 150
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(108, 250)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(100, 9)
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.TabIndex = 151
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(108, 268)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(100, 9)
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.TabIndex = 152
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(108, 286)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(100, 9)
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.TabIndex = 153
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(108, 304)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(100, 9)
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.TabIndex = 154
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(108, 322)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(100, 9)
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.TabIndex = 155
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(108, 340)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(100, 9)
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.TabIndex = 156
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(108, 358)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(100, 9)
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.TabIndex = 157
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(108, 376)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(100, 9)
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.TabIndex = 158
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(108, 394)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(100, 9)
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.TabIndex = 159
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(108, 412)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(100, 9)
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.TabIndex = 160
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(108, 430)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(100, 9)
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.TabIndex = 161
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(108, 448)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(100, 9)
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.TabIndex = 162
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(108, 466)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(100, 9)
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.TabIndex = 163
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(108, 484)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(100, 9)
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.TabIndex = 164
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(108, 502)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(100, 9)
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.TabIndex = 165
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(108, 520)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(100, 9)
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.TabIndex = 166
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(108, 538)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(100, 9)
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.TabIndex = 167
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(108, 556)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(100, 9)
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.TabIndex = 168
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(108, 574)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(100, 9)
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.TabIndex = 169
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(108, 592)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(100, 9)
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.TabIndex = 170
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(212, 43)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(100, 9)
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.TabIndex = 171
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(212, 79)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(100, 9)
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox98.TabIndex = 172
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(212, 115)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(100, 9)
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.TabIndex = 173
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(212, 151)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(100, 9)
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.TabIndex = 174
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(212, 187)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(100, 9)
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.TabIndex = 175
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(212, 223)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(100, 9)
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.TabIndex = 176
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(212, 259)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(100, 9)
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.TabIndex = 177
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(212, 295)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(100, 9)
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.TabIndex = 178
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(212, 331)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(100, 9)
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.TabIndex = 179
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(212, 367)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(100, 9)
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.TabIndex = 180
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(212, 403)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(100, 9)
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.TabIndex = 181
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(212, 439)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(100, 9)
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.TabIndex = 182
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(212, 475)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(100, 9)
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.TabIndex = 183
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(212, 511)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(100, 9)
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.TabIndex = 184
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(212, 547)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(100, 9)
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.TabIndex = 185
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(212, 583)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(100, 9)
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.TabIndex = 186
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(316, 61)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(100, 9)
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.TabIndex = 187
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(316, 133)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(100, 9)
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.TabIndex = 188
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(316, 205)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(100, 9)
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.TabIndex = 189
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(316, 277)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(100, 9)
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.TabIndex = 190
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(316, 349)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(100, 9)
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.TabIndex = 191
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(316, 421)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(100, 9)
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.TabIndex = 192
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(316, 493)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(100, 9)
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.TabIndex = 193
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(316, 565)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(100, 9)
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.TabIndex = 194
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(420, 97)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(100, 9)
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox121.TabIndex = 195
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(420, 241)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(100, 9)
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.TabIndex = 196
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(420, 385)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(100, 9)
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.TabIndex = 197
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(420, 529)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(100, 9)
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.TabIndex = 198
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(524, 169)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(100, 9)
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.TabIndex = 199
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(524, 457)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(100, 9)
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.TabIndex = 200
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(628, 313)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(100, 9)
        Me.TextBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.TabIndex = 201
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(730, 30)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(70, 9)
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.TabIndex = 202
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(730, 39)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(70, 9)
        Me.TextBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.TabIndex = 203
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(730, 48)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(70, 9)
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.TabIndex = 204
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(730, 57)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(70, 9)
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.TabIndex = 205
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(730, 66)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(70, 9)
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.TabIndex = 206
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(730, 75)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(70, 9)
        Me.TextBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.TabIndex = 207
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(730, 84)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(70, 9)
        Me.TextBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.TabIndex = 208
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(730, 93)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(70, 9)
        Me.TextBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.TabIndex = 209
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(730, 102)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(70, 9)
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.TabIndex = 210
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(730, 111)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(70, 9)
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.TabIndex = 211
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(730, 120)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(70, 9)
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.TabIndex = 212
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(730, 129)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(70, 9)
        Me.TextBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.TabIndex = 213
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(730, 138)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(70, 9)
        Me.TextBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.TabIndex = 214
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(730, 147)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(70, 9)
        Me.TextBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.TabIndex = 215
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(730, 156)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(70, 9)
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.TabIndex = 216
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(730, 165)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(70, 9)
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.TabIndex = 217
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(730, 174)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(70, 9)
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.TabIndex = 218
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(730, 183)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(70, 9)
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.TabIndex = 219
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(730, 192)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(70, 9)
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.TabIndex = 220
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(730, 201)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(70, 9)
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.TabIndex = 221
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(730, 210)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(70, 9)
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.TabIndex = 222
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(730, 219)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(70, 9)
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.TabIndex = 223
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(730, 228)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(70, 9)
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.TabIndex = 224
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(730, 237)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(70, 9)
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox151.TabIndex = 225
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(730, 246)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(70, 9)
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.TabIndex = 226
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(730, 255)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(70, 9)
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.TabIndex = 227
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(730, 264)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(70, 9)
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.TabIndex = 228
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(730, 273)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(70, 9)
        Me.TextBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.TabIndex = 229
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(730, 282)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(70, 9)
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.TabIndex = 230
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(730, 291)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(70, 9)
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.TabIndex = 231
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(730, 300)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(70, 9)
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox158.TabIndex = 232
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(730, 309)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(70, 9)
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.TabIndex = 233
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(730, 318)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(70, 9)
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.TabIndex = 234
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(730, 327)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(70, 9)
        Me.TextBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.TabIndex = 235
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(730, 336)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(70, 9)
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.TabIndex = 236
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(730, 345)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(70, 9)
        Me.TextBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox163.TabIndex = 237
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(730, 354)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(70, 9)
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox164.TabIndex = 238
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(730, 363)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(70, 9)
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.TabIndex = 239
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(730, 372)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(70, 9)
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.TabIndex = 240
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(730, 381)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(70, 9)
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox167.TabIndex = 241
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(730, 390)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(70, 9)
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox168.TabIndex = 242
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(730, 399)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(70, 9)
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox169.TabIndex = 243
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(730, 408)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(70, 9)
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox170.TabIndex = 244
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(730, 417)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(70, 9)
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox171.TabIndex = 245
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(730, 426)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(70, 9)
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.TabIndex = 246
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(730, 435)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(70, 9)
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox173.TabIndex = 247
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(730, 444)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(70, 9)
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.TabIndex = 248
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(730, 453)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(70, 9)
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox175.TabIndex = 249
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(730, 462)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(70, 9)
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox176.TabIndex = 250
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(730, 471)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(70, 9)
        Me.TextBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox177.TabIndex = 251
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(730, 480)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(70, 9)
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.TabIndex = 252
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(730, 489)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(70, 9)
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.TabIndex = 253
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(730, 498)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(70, 9)
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.TabIndex = 254
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(730, 507)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(70, 9)
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox181.TabIndex = 255
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(730, 516)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(70, 9)
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox182.TabIndex = 256
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(730, 525)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(70, 9)
        Me.TextBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox183.TabIndex = 257
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(730, 534)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(70, 9)
        Me.TextBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox184.TabIndex = 258
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(730, 543)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(70, 9)
        Me.TextBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox185.TabIndex = 259
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(730, 552)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(70, 9)
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox186.TabIndex = 260
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(730, 561)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(70, 9)
        Me.TextBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox187.TabIndex = 261
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(628, 30)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(100, 9)
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox188.TabIndex = 262
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(628, 39)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(100, 9)
        Me.TextBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox189.TabIndex = 263
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(628, 48)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(100, 9)
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox190.TabIndex = 264
        '
        'TextBox191
        '
        Me.TextBox191.Location = New System.Drawing.Point(628, 57)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(100, 9)
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox191.TabIndex = 265
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(628, 66)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(100, 9)
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox192.TabIndex = 266
        '
        'TextBox193
        '
        Me.TextBox193.Location = New System.Drawing.Point(628, 75)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(100, 9)
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.TabIndex = 267
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(628, 84)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(100, 9)
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.TabIndex = 268
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(628, 93)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(100, 9)
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox195.TabIndex = 269
        '
        'TextBox196
        '
        Me.TextBox196.Location = New System.Drawing.Point(628, 102)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(100, 9)
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox196.TabIndex = 270
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(628, 111)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(100, 9)
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox197.TabIndex = 271
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(628, 120)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(100, 9)
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!)
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.TabIndex = 272
        '
        'Form64SRF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.KeyPreview = True
        Me.Controls.Add(Me.TextBox198)
        Me.Controls.Add(Me.TextBox197)
        Me.Controls.Add(Me.TextBox196)
        Me.Controls.Add(Me.TextBox195)
        Me.Controls.Add(Me.TextBox194)
        Me.Controls.Add(Me.TextBox193)
        Me.Controls.Add(Me.TextBox192)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.TextBox190)
        Me.Controls.Add(Me.TextBox189)
        Me.Controls.Add(Me.TextBox188)
        Me.Controls.Add(Me.TextBox187)
        Me.Controls.Add(Me.TextBox186)
        Me.Controls.Add(Me.TextBox185)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.TextBox183)
        Me.Controls.Add(Me.TextBox182)
        Me.Controls.Add(Me.TextBox181)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.TextBox178)
        Me.Controls.Add(Me.TextBox177)
        Me.Controls.Add(Me.TextBox176)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.TextBox145)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.TextBox140)
        Me.Controls.Add(Me.TextBox139)
        Me.Controls.Add(Me.TextBox138)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox133)
        Me.Controls.Add(Me.TextBox132)
        Me.Controls.Add(Me.TextBox131)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox126)
        Me.Controls.Add(Me.TextBox125)
        Me.Controls.Add(Me.TextBox124)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox120)
        Me.Controls.Add(Me.TextBox119)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.TextBox114)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.TextBox104)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.TextBox99)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.TextBox97)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox51)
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
        Me.Controls.Add(Me.Pict_loupe)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.Labelc5d)
        Me.Controls.Add(Me.Labelc3d)
        Me.Controls.Add(Me.LabelTableau)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabVainqueur)
        Me.Controls.Add(Me.LabRepechage)
        Me.Controls.Add(Me.LabClassement)
        Me.Controls.Add(Me.ButtonRepêchage)
        Me.Controls.Add(Me.ButRéseau)
        Me.Name = "Form64SRF"
        'Maximisée dès le départ, comme AjusteAffichageTabs la met : Mono se bloque sur un Show() dans Load quand l'état change après un Hide().
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Text = "Form64SRF"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
