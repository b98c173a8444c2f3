Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form64RI))
        Me.Label125m = New System.Windows.Forms.Label
        Me.Label124m = New System.Windows.Forms.Label
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.LabRGC = New System.Windows.Forms.Label
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.LabelTableau = New System.Windows.Forms.Label
        Me.LabRepechage = New System.Windows.Forms.Label
        Me.ButtonRepêchage = New System.Windows.Forms.Button
        Me.LabClassement = New System.Windows.Forms.Label
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.LabVainqueur = New System.Windows.Forms.Label
        Me.Label123m = New System.Windows.Forms.Label
        Me.Label114m = New System.Windows.Forms.Label
        Me.Label113m = New System.Windows.Forms.Label
        Me.Label100m = New System.Windows.Forms.Label
        Me.Label99m = New System.Windows.Forms.Label
        Me.Label98m = New System.Windows.Forms.Label
        Me.Label97m = New System.Windows.Forms.Label
        Me.Label88m = New System.Windows.Forms.Label
        Me.Label87m = New System.Windows.Forms.Label
        Me.Label86m = New System.Windows.Forms.Label
        Me.Label85m = New System.Windows.Forms.Label
        Me.Label84m = New System.Windows.Forms.Label
        Me.Label83m = New System.Windows.Forms.Label
        Me.Label82m = New System.Windows.Forms.Label
        Me.Label81m = New System.Windows.Forms.Label
        Me.Label64m = New System.Windows.Forms.Label
        Me.Label63m = New System.Windows.Forms.Label
        Me.Label62m = New System.Windows.Forms.Label
        Me.Label61m = New System.Windows.Forms.Label
        Me.Label60m = New System.Windows.Forms.Label
        Me.Label59m = New System.Windows.Forms.Label
        Me.Label58m = New System.Windows.Forms.Label
        Me.Label57m = New System.Windows.Forms.Label
        Me.Label56m = New System.Windows.Forms.Label
        Me.Label55m = New System.Windows.Forms.Label
        Me.Label54m = New System.Windows.Forms.Label
        Me.Label53m = New System.Windows.Forms.Label
        Me.Label52m = New System.Windows.Forms.Label
        Me.Label51m = New System.Windows.Forms.Label
        Me.Label50m = New System.Windows.Forms.Label
        Me.Label49m = New System.Windows.Forms.Label
        Me.Label17m = New System.Windows.Forms.Label
        Me.Label32m = New System.Windows.Forms.Label
        Me.Label31m = New System.Windows.Forms.Label
        Me.Label30m = New System.Windows.Forms.Label
        Me.Label29m = New System.Windows.Forms.Label
        Me.Label28m = New System.Windows.Forms.Label
        Me.Label27m = New System.Windows.Forms.Label
        Me.Label26m = New System.Windows.Forms.Label
        Me.Label25m = New System.Windows.Forms.Label
        Me.Label24m = New System.Windows.Forms.Label
        Me.Label23m = New System.Windows.Forms.Label
        Me.Label22m = New System.Windows.Forms.Label
        Me.Label21m = New System.Windows.Forms.Label
        Me.Label20m = New System.Windows.Forms.Label
        Me.Label19m = New System.Windows.Forms.Label
        Me.Label18m = New System.Windows.Forms.Label
        Me.Label16m = New System.Windows.Forms.Label
        Me.Label15m = New System.Windows.Forms.Label
        Me.Label14m = New System.Windows.Forms.Label
        Me.Label13m = New System.Windows.Forms.Label
        Me.Label12m = New System.Windows.Forms.Label
        Me.Label11m = New System.Windows.Forms.Label
        Me.Label10m = New System.Windows.Forms.Label
        Me.Label9m = New System.Windows.Forms.Label
        Me.Label8m = New System.Windows.Forms.Label
        Me.Label7m = New System.Windows.Forms.Label
        Me.Label6m = New System.Windows.Forms.Label
        Me.Label5m = New System.Windows.Forms.Label
        Me.Label4m = New System.Windows.Forms.Label
        Me.Label3m = New System.Windows.Forms.Label
        Me.Label2m = New System.Windows.Forms.Label
        Me.Label1m = New System.Windows.Forms.Label
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox127 = New System.Windows.Forms.TextBox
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
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.Labelc5d = New System.Windows.Forms.Label
        Me.Labelc5g = New System.Windows.Forms.Label
        Me.Labelc3d = New System.Windows.Forms.Label
        Me.Labelc3g = New System.Windows.Forms.Label
        Me.Labelc2 = New System.Windows.Forms.Label
        Me.Labelc1 = New System.Windows.Forms.Label
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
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
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.Pict_loupe = New System.Windows.Forms.PictureBox
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pict_loupe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label125m
        '
        Me.Label125m.BackColor = System.Drawing.Color.Gold
        Me.Label125m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125m.CausesValidation = False
        Me.Label125m.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125m.ForeColor = System.Drawing.Color.Navy
        Me.Label125m.Location = New System.Drawing.Point(270, 721)
        Me.Label125m.Name = "Label125m"
        Me.Label125m.Size = New System.Drawing.Size(25, 16)
        Me.Label125m.TabIndex = 848
        Me.Label125m.Text = "125"
        Me.Label125m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124m
        '
        Me.Label124m.AutoEllipsis = True
        Me.Label124m.BackColor = System.Drawing.Color.Gold
        Me.Label124m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124m.CausesValidation = False
        Me.Label124m.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124m.ForeColor = System.Drawing.Color.Navy
        Me.Label124m.Location = New System.Drawing.Point(270, 694)
        Me.Label124m.Name = "Label124m"
        Me.Label124m.Size = New System.Drawing.Size(25, 16)
        Me.Label124m.TabIndex = 847
        Me.Label124m.Text = "124"
        Me.Label124m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(381, 510)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 846
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        Me.ButRéseau.Visible = False
        '
        'LabRGC
        '
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGC.ForeColor = System.Drawing.Color.Green
        Me.LabRGC.Location = New System.Drawing.Point(378, 161)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(36, 14)
        Me.LabRGC.TabIndex = 845
        Me.LabRGC.Text = "RGC"
        Me.LabRGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.Location = New System.Drawing.Point(379, 465)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintIcon.TabIndex = 844
        Me.PictPrintIcon.TabStop = False
        '
        'LabelTableau
        '
        Me.LabelTableau.BackColor = System.Drawing.Color.Transparent
        Me.LabelTableau.CausesValidation = False
        Me.LabelTableau.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTableau.ForeColor = System.Drawing.Color.Navy
        Me.LabelTableau.Location = New System.Drawing.Point(356, 81)
        Me.LabelTableau.Name = "LabelTableau"
        Me.LabelTableau.Size = New System.Drawing.Size(80, 10)
        Me.LabelTableau.TabIndex = 843
        Me.LabelTableau.Text = "TABLEAU"
        Me.LabelTableau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabRepechage
        '
        Me.LabRepechage.BackColor = System.Drawing.Color.Transparent
        Me.LabRepechage.CausesValidation = False
        Me.LabRepechage.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRepechage.ForeColor = System.Drawing.Color.Navy
        Me.LabRepechage.Location = New System.Drawing.Point(216, 3)
        Me.LabRepechage.Name = "LabRepechage"
        Me.LabRepechage.Size = New System.Drawing.Size(360, 14)
        Me.LabRepechage.TabIndex = 842
        Me.LabRepechage.Text = "-------Repêchage-------"
        Me.LabRepechage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRepêchage
        '
        Me.ButtonRepêchage.BackColor = System.Drawing.Color.Yellow
        Me.ButtonRepêchage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRepêchage.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonRepêchage.Location = New System.Drawing.Point(324, 133)
        Me.ButtonRepêchage.Name = "ButtonRepêchage"
        Me.ButtonRepêchage.Size = New System.Drawing.Size(144, 16)
        Me.ButtonRepêchage.TabIndex = 841
        Me.ButtonRepêchage.Text = "REPECHAGE"
        Me.ButtonRepêchage.UseVisualStyleBackColor = False
        '
        'LabClassement
        '
        Me.LabClassement.BackColor = System.Drawing.Color.Transparent
        Me.LabClassement.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClassement.ForeColor = System.Drawing.Color.Navy
        Me.LabClassement.Location = New System.Drawing.Point(326, 641)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(143, 19)
        Me.LabClassement.TabIndex = 840
        Me.LabClassement.Text = "CLASSEMENT"
        Me.LabClassement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.White
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox196.CausesValidation = False
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(309, 728)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(197, 15)
        Me.TextBox196.TabIndex = 833
        Me.TextBox196.Text = "TextBox196"
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.White
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox195.CausesValidation = False
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(309, 715)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(197, 15)
        Me.TextBox195.TabIndex = 832
        Me.TextBox195.Text = "TextBox195"
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.White
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox194.CausesValidation = False
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(309, 702)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(197, 15)
        Me.TextBox194.TabIndex = 831
        Me.TextBox194.Text = "TextBox194"
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.White
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox193.CausesValidation = False
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(309, 689)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(197, 15)
        Me.TextBox193.TabIndex = 830
        Me.TextBox193.Text = "TextBox193"
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.White
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox192.CausesValidation = False
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(309, 676)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(197, 15)
        Me.TextBox192.TabIndex = 829
        Me.TextBox192.Text = "TextBox192"
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.White
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox191.CausesValidation = False
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(309, 663)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(197, 15)
        Me.TextBox191.TabIndex = 828
        Me.TextBox191.Text = "TextBox191"
        '
        'LabVainqueur
        '
        Me.LabVainqueur.BackColor = System.Drawing.Color.Transparent
        Me.LabVainqueur.CausesValidation = False
        Me.LabVainqueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabVainqueur.ForeColor = System.Drawing.Color.Navy
        Me.LabVainqueur.Location = New System.Drawing.Point(356, 395)
        Me.LabVainqueur.Name = "LabVainqueur"
        Me.LabVainqueur.Size = New System.Drawing.Size(80, 10)
        Me.LabVainqueur.TabIndex = 827
        Me.LabVainqueur.Text = "VAINQUEUR"
        Me.LabVainqueur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123m
        '
        Me.Label123m.BackColor = System.Drawing.Color.Yellow
        Me.Label123m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123m.CausesValidation = False
        Me.Label123m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123m.ForeColor = System.Drawing.Color.Navy
        Me.Label123m.Location = New System.Drawing.Point(384, 439)
        Me.Label123m.Name = "Label123m"
        Me.Label123m.Size = New System.Drawing.Size(25, 12)
        Me.Label123m.TabIndex = 794
        Me.Label123m.Text = "123"
        Me.Label123m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114m
        '
        Me.Label114m.BackColor = System.Drawing.Color.Yellow
        Me.Label114m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114m.CausesValidation = False
        Me.Label114m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114m.ForeColor = System.Drawing.Color.Navy
        Me.Label114m.Location = New System.Drawing.Point(565, 365)
        Me.Label114m.Name = "Label114m"
        Me.Label114m.Size = New System.Drawing.Size(25, 12)
        Me.Label114m.TabIndex = 793
        Me.Label114m.Text = "114"
        Me.Label114m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113m
        '
        Me.Label113m.BackColor = System.Drawing.Color.Yellow
        Me.Label113m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113m.CausesValidation = False
        Me.Label113m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113m.ForeColor = System.Drawing.Color.Navy
        Me.Label113m.Location = New System.Drawing.Point(203, 365)
        Me.Label113m.Name = "Label113m"
        Me.Label113m.Size = New System.Drawing.Size(25, 12)
        Me.Label113m.TabIndex = 792
        Me.Label113m.Text = "113"
        Me.Label113m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100m
        '
        Me.Label100m.BackColor = System.Drawing.Color.Yellow
        Me.Label100m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100m.CausesValidation = False
        Me.Label100m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100m.ForeColor = System.Drawing.Color.Navy
        Me.Label100m.Location = New System.Drawing.Point(605, 547)
        Me.Label100m.Name = "Label100m"
        Me.Label100m.Size = New System.Drawing.Size(25, 12)
        Me.Label100m.TabIndex = 791
        Me.Label100m.Text = "100"
        Me.Label100m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99m
        '
        Me.Label99m.BackColor = System.Drawing.Color.Yellow
        Me.Label99m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99m.CausesValidation = False
        Me.Label99m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99m.ForeColor = System.Drawing.Color.Navy
        Me.Label99m.Location = New System.Drawing.Point(605, 180)
        Me.Label99m.Name = "Label99m"
        Me.Label99m.Size = New System.Drawing.Size(25, 12)
        Me.Label99m.TabIndex = 790
        Me.Label99m.Text = "99"
        Me.Label99m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98m
        '
        Me.Label98m.BackColor = System.Drawing.Color.Yellow
        Me.Label98m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98m.CausesValidation = False
        Me.Label98m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98m.ForeColor = System.Drawing.Color.Navy
        Me.Label98m.Location = New System.Drawing.Point(162, 548)
        Me.Label98m.Name = "Label98m"
        Me.Label98m.Size = New System.Drawing.Size(25, 12)
        Me.Label98m.TabIndex = 789
        Me.Label98m.Text = "98"
        Me.Label98m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97m
        '
        Me.Label97m.BackColor = System.Drawing.Color.Yellow
        Me.Label97m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97m.CausesValidation = False
        Me.Label97m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97m.ForeColor = System.Drawing.Color.Navy
        Me.Label97m.Location = New System.Drawing.Point(162, 179)
        Me.Label97m.Name = "Label97m"
        Me.Label97m.Size = New System.Drawing.Size(25, 12)
        Me.Label97m.TabIndex = 788
        Me.Label97m.Text = "97"
        Me.Label97m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88m
        '
        Me.Label88m.BackColor = System.Drawing.Color.Yellow
        Me.Label88m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88m.CausesValidation = False
        Me.Label88m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88m.ForeColor = System.Drawing.Color.Navy
        Me.Label88m.Location = New System.Drawing.Point(636, 640)
        Me.Label88m.Name = "Label88m"
        Me.Label88m.Size = New System.Drawing.Size(16, 12)
        Me.Label88m.TabIndex = 787
        Me.Label88m.Text = "88"
        Me.Label88m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87m
        '
        Me.Label87m.BackColor = System.Drawing.Color.Yellow
        Me.Label87m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87m.CausesValidation = False
        Me.Label87m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87m.ForeColor = System.Drawing.Color.Navy
        Me.Label87m.Location = New System.Drawing.Point(636, 456)
        Me.Label87m.Name = "Label87m"
        Me.Label87m.Size = New System.Drawing.Size(16, 12)
        Me.Label87m.TabIndex = 786
        Me.Label87m.Text = "87"
        Me.Label87m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86m
        '
        Me.Label86m.BackColor = System.Drawing.Color.Yellow
        Me.Label86m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86m.CausesValidation = False
        Me.Label86m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86m.ForeColor = System.Drawing.Color.Navy
        Me.Label86m.Location = New System.Drawing.Point(636, 272)
        Me.Label86m.Name = "Label86m"
        Me.Label86m.Size = New System.Drawing.Size(16, 12)
        Me.Label86m.TabIndex = 785
        Me.Label86m.Text = "86"
        Me.Label86m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85m
        '
        Me.Label85m.BackColor = System.Drawing.Color.Yellow
        Me.Label85m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85m.CausesValidation = False
        Me.Label85m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85m.ForeColor = System.Drawing.Color.Navy
        Me.Label85m.Location = New System.Drawing.Point(636, 89)
        Me.Label85m.Name = "Label85m"
        Me.Label85m.Size = New System.Drawing.Size(16, 12)
        Me.Label85m.TabIndex = 784
        Me.Label85m.Text = "85"
        Me.Label85m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84m
        '
        Me.Label84m.BackColor = System.Drawing.Color.Yellow
        Me.Label84m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84m.CausesValidation = False
        Me.Label84m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84m.ForeColor = System.Drawing.Color.Navy
        Me.Label84m.Location = New System.Drawing.Point(140, 642)
        Me.Label84m.Name = "Label84m"
        Me.Label84m.Size = New System.Drawing.Size(16, 12)
        Me.Label84m.TabIndex = 783
        Me.Label84m.Text = "84"
        Me.Label84m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83m
        '
        Me.Label83m.BackColor = System.Drawing.Color.Yellow
        Me.Label83m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83m.CausesValidation = False
        Me.Label83m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83m.ForeColor = System.Drawing.Color.Navy
        Me.Label83m.Location = New System.Drawing.Point(140, 457)
        Me.Label83m.Name = "Label83m"
        Me.Label83m.Size = New System.Drawing.Size(16, 12)
        Me.Label83m.TabIndex = 782
        Me.Label83m.Text = "83"
        Me.Label83m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82m
        '
        Me.Label82m.BackColor = System.Drawing.Color.Yellow
        Me.Label82m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82m.CausesValidation = False
        Me.Label82m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82m.ForeColor = System.Drawing.Color.Navy
        Me.Label82m.Location = New System.Drawing.Point(140, 273)
        Me.Label82m.Name = "Label82m"
        Me.Label82m.Size = New System.Drawing.Size(16, 12)
        Me.Label82m.TabIndex = 781
        Me.Label82m.Text = "82"
        Me.Label82m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81m
        '
        Me.Label81m.BackColor = System.Drawing.Color.Yellow
        Me.Label81m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81m.CausesValidation = False
        Me.Label81m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81m.ForeColor = System.Drawing.Color.Navy
        Me.Label81m.Location = New System.Drawing.Point(140, 89)
        Me.Label81m.Name = "Label81m"
        Me.Label81m.Size = New System.Drawing.Size(16, 12)
        Me.Label81m.TabIndex = 780
        Me.Label81m.Text = "81"
        Me.Label81m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64m
        '
        Me.Label64m.BackColor = System.Drawing.Color.Yellow
        Me.Label64m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64m.CausesValidation = False
        Me.Label64m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64m.ForeColor = System.Drawing.Color.Navy
        Me.Label64m.Location = New System.Drawing.Point(668, 689)
        Me.Label64m.Name = "Label64m"
        Me.Label64m.Size = New System.Drawing.Size(16, 12)
        Me.Label64m.TabIndex = 779
        Me.Label64m.Text = "64"
        Me.Label64m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63m
        '
        Me.Label63m.BackColor = System.Drawing.Color.Yellow
        Me.Label63m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63m.CausesValidation = False
        Me.Label63m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63m.ForeColor = System.Drawing.Color.Navy
        Me.Label63m.Location = New System.Drawing.Point(668, 594)
        Me.Label63m.Name = "Label63m"
        Me.Label63m.Size = New System.Drawing.Size(16, 12)
        Me.Label63m.TabIndex = 778
        Me.Label63m.Text = "63"
        Me.Label63m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62m
        '
        Me.Label62m.BackColor = System.Drawing.Color.Yellow
        Me.Label62m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62m.CausesValidation = False
        Me.Label62m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62m.ForeColor = System.Drawing.Color.Navy
        Me.Label62m.Location = New System.Drawing.Point(668, 502)
        Me.Label62m.Name = "Label62m"
        Me.Label62m.Size = New System.Drawing.Size(16, 12)
        Me.Label62m.TabIndex = 777
        Me.Label62m.Text = "62"
        Me.Label62m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61m
        '
        Me.Label61m.BackColor = System.Drawing.Color.Yellow
        Me.Label61m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61m.CausesValidation = False
        Me.Label61m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61m.ForeColor = System.Drawing.Color.Navy
        Me.Label61m.Location = New System.Drawing.Point(668, 410)
        Me.Label61m.Name = "Label61m"
        Me.Label61m.Size = New System.Drawing.Size(16, 12)
        Me.Label61m.TabIndex = 776
        Me.Label61m.Text = "61"
        Me.Label61m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60m
        '
        Me.Label60m.BackColor = System.Drawing.Color.Yellow
        Me.Label60m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60m.CausesValidation = False
        Me.Label60m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60m.ForeColor = System.Drawing.Color.Navy
        Me.Label60m.Location = New System.Drawing.Point(668, 318)
        Me.Label60m.Name = "Label60m"
        Me.Label60m.Size = New System.Drawing.Size(16, 12)
        Me.Label60m.TabIndex = 775
        Me.Label60m.Text = "60"
        Me.Label60m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59m
        '
        Me.Label59m.BackColor = System.Drawing.Color.Yellow
        Me.Label59m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59m.CausesValidation = False
        Me.Label59m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59m.ForeColor = System.Drawing.Color.Navy
        Me.Label59m.Location = New System.Drawing.Point(668, 226)
        Me.Label59m.Name = "Label59m"
        Me.Label59m.Size = New System.Drawing.Size(16, 12)
        Me.Label59m.TabIndex = 774
        Me.Label59m.Text = "59"
        Me.Label59m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58m
        '
        Me.Label58m.BackColor = System.Drawing.Color.Yellow
        Me.Label58m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58m.CausesValidation = False
        Me.Label58m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58m.ForeColor = System.Drawing.Color.Navy
        Me.Label58m.Location = New System.Drawing.Point(668, 134)
        Me.Label58m.Name = "Label58m"
        Me.Label58m.Size = New System.Drawing.Size(16, 12)
        Me.Label58m.TabIndex = 773
        Me.Label58m.Text = "58"
        Me.Label58m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57m
        '
        Me.Label57m.BackColor = System.Drawing.Color.Yellow
        Me.Label57m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57m.CausesValidation = False
        Me.Label57m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57m.ForeColor = System.Drawing.Color.Navy
        Me.Label57m.Location = New System.Drawing.Point(668, 42)
        Me.Label57m.Name = "Label57m"
        Me.Label57m.Size = New System.Drawing.Size(16, 12)
        Me.Label57m.TabIndex = 772
        Me.Label57m.Text = "57"
        Me.Label57m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56m
        '
        Me.Label56m.BackColor = System.Drawing.Color.Yellow
        Me.Label56m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56m.CausesValidation = False
        Me.Label56m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56m.ForeColor = System.Drawing.Color.Navy
        Me.Label56m.Location = New System.Drawing.Point(108, 691)
        Me.Label56m.Name = "Label56m"
        Me.Label56m.Size = New System.Drawing.Size(16, 12)
        Me.Label56m.TabIndex = 771
        Me.Label56m.Text = "56"
        Me.Label56m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55m
        '
        Me.Label55m.BackColor = System.Drawing.Color.Yellow
        Me.Label55m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55m.CausesValidation = False
        Me.Label55m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55m.ForeColor = System.Drawing.Color.Navy
        Me.Label55m.Location = New System.Drawing.Point(108, 595)
        Me.Label55m.Name = "Label55m"
        Me.Label55m.Size = New System.Drawing.Size(16, 12)
        Me.Label55m.TabIndex = 770
        Me.Label55m.Text = "55"
        Me.Label55m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54m
        '
        Me.Label54m.BackColor = System.Drawing.Color.Yellow
        Me.Label54m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54m.CausesValidation = False
        Me.Label54m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54m.ForeColor = System.Drawing.Color.Navy
        Me.Label54m.Location = New System.Drawing.Point(108, 503)
        Me.Label54m.Name = "Label54m"
        Me.Label54m.Size = New System.Drawing.Size(16, 12)
        Me.Label54m.TabIndex = 769
        Me.Label54m.Text = "54"
        Me.Label54m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53m
        '
        Me.Label53m.BackColor = System.Drawing.Color.Yellow
        Me.Label53m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53m.CausesValidation = False
        Me.Label53m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53m.ForeColor = System.Drawing.Color.Navy
        Me.Label53m.Location = New System.Drawing.Point(108, 411)
        Me.Label53m.Name = "Label53m"
        Me.Label53m.Size = New System.Drawing.Size(16, 12)
        Me.Label53m.TabIndex = 768
        Me.Label53m.Text = "53"
        Me.Label53m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52m
        '
        Me.Label52m.BackColor = System.Drawing.Color.Yellow
        Me.Label52m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52m.CausesValidation = False
        Me.Label52m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52m.ForeColor = System.Drawing.Color.Navy
        Me.Label52m.Location = New System.Drawing.Point(108, 319)
        Me.Label52m.Name = "Label52m"
        Me.Label52m.Size = New System.Drawing.Size(16, 12)
        Me.Label52m.TabIndex = 767
        Me.Label52m.Text = "52"
        Me.Label52m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51m
        '
        Me.Label51m.BackColor = System.Drawing.Color.Yellow
        Me.Label51m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51m.CausesValidation = False
        Me.Label51m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51m.ForeColor = System.Drawing.Color.Navy
        Me.Label51m.Location = New System.Drawing.Point(108, 227)
        Me.Label51m.Name = "Label51m"
        Me.Label51m.Size = New System.Drawing.Size(16, 12)
        Me.Label51m.TabIndex = 766
        Me.Label51m.Text = "51"
        Me.Label51m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50m
        '
        Me.Label50m.BackColor = System.Drawing.Color.Yellow
        Me.Label50m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50m.CausesValidation = False
        Me.Label50m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50m.ForeColor = System.Drawing.Color.Navy
        Me.Label50m.Location = New System.Drawing.Point(108, 135)
        Me.Label50m.Name = "Label50m"
        Me.Label50m.Size = New System.Drawing.Size(16, 12)
        Me.Label50m.TabIndex = 765
        Me.Label50m.Text = "50"
        Me.Label50m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49m
        '
        Me.Label49m.BackColor = System.Drawing.Color.Yellow
        Me.Label49m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49m.CausesValidation = False
        Me.Label49m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49m.ForeColor = System.Drawing.Color.Navy
        Me.Label49m.Location = New System.Drawing.Point(108, 43)
        Me.Label49m.Name = "Label49m"
        Me.Label49m.Size = New System.Drawing.Size(16, 12)
        Me.Label49m.TabIndex = 764
        Me.Label49m.Text = "49"
        Me.Label49m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17m
        '
        Me.Label17m.BackColor = System.Drawing.Color.Yellow
        Me.Label17m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17m.CausesValidation = False
        Me.Label17m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17m.ForeColor = System.Drawing.Color.Navy
        Me.Label17m.Location = New System.Drawing.Point(700, 19)
        Me.Label17m.Name = "Label17m"
        Me.Label17m.Size = New System.Drawing.Size(16, 12)
        Me.Label17m.TabIndex = 763
        Me.Label17m.Text = "17"
        Me.Label17m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32m
        '
        Me.Label32m.BackColor = System.Drawing.Color.Yellow
        Me.Label32m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32m.CausesValidation = False
        Me.Label32m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32m.ForeColor = System.Drawing.Color.Navy
        Me.Label32m.Location = New System.Drawing.Point(700, 716)
        Me.Label32m.Name = "Label32m"
        Me.Label32m.Size = New System.Drawing.Size(16, 12)
        Me.Label32m.TabIndex = 762
        Me.Label32m.Text = "32"
        Me.Label32m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31m
        '
        Me.Label31m.BackColor = System.Drawing.Color.Yellow
        Me.Label31m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31m.CausesValidation = False
        Me.Label31m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31m.ForeColor = System.Drawing.Color.Navy
        Me.Label31m.Location = New System.Drawing.Point(700, 666)
        Me.Label31m.Name = "Label31m"
        Me.Label31m.Size = New System.Drawing.Size(16, 12)
        Me.Label31m.TabIndex = 761
        Me.Label31m.Text = "31"
        Me.Label31m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30m
        '
        Me.Label30m.BackColor = System.Drawing.Color.Yellow
        Me.Label30m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30m.CausesValidation = False
        Me.Label30m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30m.ForeColor = System.Drawing.Color.Navy
        Me.Label30m.Location = New System.Drawing.Point(700, 618)
        Me.Label30m.Name = "Label30m"
        Me.Label30m.Size = New System.Drawing.Size(16, 12)
        Me.Label30m.TabIndex = 760
        Me.Label30m.Text = "30"
        Me.Label30m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29m
        '
        Me.Label29m.BackColor = System.Drawing.Color.Yellow
        Me.Label29m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29m.CausesValidation = False
        Me.Label29m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29m.ForeColor = System.Drawing.Color.Navy
        Me.Label29m.Location = New System.Drawing.Point(700, 571)
        Me.Label29m.Name = "Label29m"
        Me.Label29m.Size = New System.Drawing.Size(16, 12)
        Me.Label29m.TabIndex = 759
        Me.Label29m.Text = "29"
        Me.Label29m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28m
        '
        Me.Label28m.BackColor = System.Drawing.Color.Yellow
        Me.Label28m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28m.CausesValidation = False
        Me.Label28m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28m.ForeColor = System.Drawing.Color.Navy
        Me.Label28m.Location = New System.Drawing.Point(700, 525)
        Me.Label28m.Name = "Label28m"
        Me.Label28m.Size = New System.Drawing.Size(16, 12)
        Me.Label28m.TabIndex = 758
        Me.Label28m.Text = "28"
        Me.Label28m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27m
        '
        Me.Label27m.BackColor = System.Drawing.Color.Yellow
        Me.Label27m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27m.CausesValidation = False
        Me.Label27m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27m.ForeColor = System.Drawing.Color.Navy
        Me.Label27m.Location = New System.Drawing.Point(700, 479)
        Me.Label27m.Name = "Label27m"
        Me.Label27m.Size = New System.Drawing.Size(16, 12)
        Me.Label27m.TabIndex = 757
        Me.Label27m.Text = "27"
        Me.Label27m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26m
        '
        Me.Label26m.BackColor = System.Drawing.Color.Yellow
        Me.Label26m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26m.CausesValidation = False
        Me.Label26m.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26m.ForeColor = System.Drawing.Color.Navy
        Me.Label26m.Location = New System.Drawing.Point(700, 433)
        Me.Label26m.Name = "Label26m"
        Me.Label26m.Size = New System.Drawing.Size(16, 12)
        Me.Label26m.TabIndex = 756
        Me.Label26m.Text = "26"
        Me.Label26m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25m
        '
        Me.Label25m.BackColor = System.Drawing.Color.Yellow
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
