<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptionsNewaza
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupTempsCombat = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxValIppon = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxMédic = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LabTempsCombat = New System.Windows.Forms.Label()
        Me.RadioButtonAutre = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.RadioButtonBlanc = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBleu = New System.Windows.Forms.RadioButton()
        Me.Picture_Team3 = New System.Windows.Forms.PictureBox()
        Me.CheckBox_Equipe = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Individuel = New System.Windows.Forms.CheckBox()
        Me.GroupTempsCombat.SuspendLayout()
        CType(Me.Picture_Team3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupTempsCombat
        '
        Me.GroupTempsCombat.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupTempsCombat.Controls.Add(Me.Label9)
        Me.GroupTempsCombat.Controls.Add(Me.Label8)
        Me.GroupTempsCombat.Controls.Add(Me.TextBoxValIppon)
        Me.GroupTempsCombat.Controls.Add(Me.Label7)
        Me.GroupTempsCombat.Controls.Add(Me.TextBoxMédic)
        Me.GroupTempsCombat.Controls.Add(Me.Label6)
        Me.GroupTempsCombat.Controls.Add(Me.Label5)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton6)
        Me.GroupTempsCombat.Controls.Add(Me.Label4)
        Me.GroupTempsCombat.Controls.Add(Me.Label3)
        Me.GroupTempsCombat.Controls.Add(Me.Label2)
        Me.GroupTempsCombat.Controls.Add(Me.Label1)
        Me.GroupTempsCombat.Controls.Add(Me.TextBox1)
        Me.GroupTempsCombat.Controls.Add(Me.LabTempsCombat)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButtonAutre)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton5)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton4)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton3)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton2)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton1)
        Me.GroupTempsCombat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupTempsCombat.ForeColor = System.Drawing.Color.Black
        Me.GroupTempsCombat.Location = New System.Drawing.Point(12, 48)
        Me.GroupTempsCombat.Name = "GroupTempsCombat"
        Me.GroupTempsCombat.Size = New System.Drawing.Size(360, 331)
        Me.GroupTempsCombat.TabIndex = 2
        Me.GroupTempsCombat.TabStop = False
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label9.Location = New System.Drawing.Point(295, 291)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 24)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Sec."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label8.Location = New System.Drawing.Point(127, 287)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 32)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Pts"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxValIppon
        '
        Me.TextBoxValIppon.Enabled = False
        Me.TextBoxValIppon.Location = New System.Drawing.Point(67, 292)
        Me.TextBoxValIppon.Name = "TextBoxValIppon"
        Me.TextBoxValIppon.Size = New System.Drawing.Size(56, 23)
        Me.TextBoxValIppon.TabIndex = 18
        Me.TextBoxValIppon.Text = "50"
        Me.TextBoxValIppon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label7.Location = New System.Drawing.Point(5, 287)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 32)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = " Ippon="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxMédic
        '
        Me.TextBoxMédic.Location = New System.Drawing.Point(237, 292)
        Me.TextBoxMédic.Name = "TextBoxMédic"
        Me.TextBoxMédic.Size = New System.Drawing.Size(56, 23)
        Me.TextBoxMédic.TabIndex = 16
        Me.TextBoxMédic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Image = My.Resources.Resources.croix
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(197, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 32)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "="
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(116, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Label5"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(83, 188)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton6.TabIndex = 13
        Me.RadioButton6.Text = "6"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(117, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(117, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(117, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(117, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(102, 237)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 23)
        Me.TextBox1.TabIndex = 8
        '
        'LabTempsCombat
        '
        Me.LabTempsCombat.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabTempsCombat.Location = New System.Drawing.Point(82, 15)
        Me.LabTempsCombat.Name = "LabTempsCombat"
        Me.LabTempsCombat.Size = New System.Drawing.Size(152, 32)
        Me.LabTempsCombat.TabIndex = 7
        Me.LabTempsCombat.Text = "Temps de combat"
        Me.LabTempsCombat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButtonAutre
        '
        Me.RadioButtonAutre.Location = New System.Drawing.Point(83, 216)
        Me.RadioButtonAutre.Name = "RadioButtonAutre"
        Me.RadioButtonAutre.Size = New System.Drawing.Size(258, 24)
        Me.RadioButtonAutre.TabIndex = 5
        Me.RadioButtonAutre.Text = "Autre en secondes exp.10 mn=600"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(83, 160)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "5"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(83, 132)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "4"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(83, 104)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "3"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(83, 76)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(83, 48)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "1 minute 30 sec."
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(155, 418)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 29)
        Me.ButtonOK.TabIndex = 30
        Me.ButtonOK.Text = "OK"
        '
        'RadioButtonBlanc
        '
        Me.RadioButtonBlanc.AutoSize = True
        Me.RadioButtonBlanc.Checked = True
        Me.RadioButtonBlanc.Location = New System.Drawing.Point(209, 397)
        Me.RadioButtonBlanc.Name = "RadioButtonBlanc"
        Me.RadioButtonBlanc.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonBlanc.TabIndex = 21
        Me.RadioButtonBlanc.TabStop = True
        Me.RadioButtonBlanc.Text = "Blanc"
        Me.RadioButtonBlanc.UseVisualStyleBackColor = True
        '
        'RadioButtonBleu
        '
        Me.RadioButtonBleu.AutoSize = True
        Me.RadioButtonBleu.Location = New System.Drawing.Point(124, 397)
        Me.RadioButtonBleu.Name = "RadioButtonBleu"
        Me.RadioButtonBleu.Size = New System.Drawing.Size(46, 17)
        Me.RadioButtonBleu.TabIndex = 22
        Me.RadioButtonBleu.Text = "Bleu"
        Me.RadioButtonBleu.UseVisualStyleBackColor = True
        '
        'Picture_Team3
        '
        Me.Picture_Team3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture_Team3.Image = My.Resources.Resources.judoka3
        Me.Picture_Team3.Location = New System.Drawing.Point(256, 13)
        Me.Picture_Team3.Name = "Picture_Team3"
        Me.Picture_Team3.Size = New System.Drawing.Size(48, 29)
        Me.Picture_Team3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Team3.TabIndex = 35
        Me.Picture_Team3.TabStop = False
        '
        'CheckBox_Equipe
        '
        Me.CheckBox_Equipe.AutoSize = True
        Me.CheckBox_Equipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox_Equipe.Location = New System.Drawing.Point(163, 19)
        Me.CheckBox_Equipe.Name = "CheckBox_Equipe"
        Me.CheckBox_Equipe.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox_Equipe.TabIndex = 34
        Me.CheckBox_Equipe.Text = "Equipe"
        Me.CheckBox_Equipe.UseVisualStyleBackColor = True
        '
        'CheckBox_Individuel
        '
        Me.CheckBox_Individuel.AutoSize = True
        Me.CheckBox_Individuel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox_Individuel.Location = New System.Drawing.Point(67, 19)
        Me.CheckBox_Individuel.Name = "CheckBox_Individuel"
        Me.CheckBox_Individuel.Size = New System.Drawing.Size(96, 21)
        Me.CheckBox_Individuel.TabIndex = 36
        Me.CheckBox_Individuel.Text = "Individuel"
        Me.CheckBox_Individuel.UseVisualStyleBackColor = True
        '
        'FormOptionsNewaza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(384, 459)
        Me.Controls.Add(Me.CheckBox_Individuel)
        Me.Controls.Add(Me.Picture_Team3)
        Me.Controls.Add(Me.CheckBox_Equipe)
        Me.Controls.Add(Me.RadioButtonBleu)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.RadioButtonBlanc)
        Me.Controls.Add(Me.GroupTempsCombat)
        Me.Name = "FormOptionsNewaza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OptionsNewaza"
        Me.GroupTempsCombat.ResumeLayout(False)
        Me.GroupTempsCombat.PerformLayout()
        CType(Me.Picture_Team3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupTempsCombat As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabTempsCombat As System.Windows.Forms.Label
    Friend WithEvents RadioButtonAutre As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMédic As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValIppon As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonBleu As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBlanc As System.Windows.Forms.RadioButton
    Friend WithEvents Picture_Team3 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_Equipe As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Individuel As System.Windows.Forms.CheckBox
End Class
