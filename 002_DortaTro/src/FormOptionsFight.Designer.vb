<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptionsFight
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupTempsCombat = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.LabTempsCombat = New System.Windows.Forms.Label
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.GroupScoreboard = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.RadioSBEU = New System.Windows.Forms.RadioButton
        Me.RadioSBFR = New System.Windows.Forms.RadioButton
        Me.CheckBox_Individuel = New System.Windows.Forms.CheckBox
        Me.CheckBox_Equipe = New System.Windows.Forms.CheckBox
        Me.Picture_Team3 = New System.Windows.Forms.PictureBox
        Me.GroupTempsCombat.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupScoreboard.SuspendLayout()
        CType(Me.Picture_Team3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupTempsCombat
        '
        Me.GroupTempsCombat.Controls.Add(Me.Label4)
        Me.GroupTempsCombat.Controls.Add(Me.Label3)
        Me.GroupTempsCombat.Controls.Add(Me.Label2)
        Me.GroupTempsCombat.Controls.Add(Me.Label1)
        Me.GroupTempsCombat.Controls.Add(Me.TextBox1)
        Me.GroupTempsCombat.Controls.Add(Me.LabTempsCombat)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton6)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton5)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton4)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton3)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton2)
        Me.GroupTempsCombat.Controls.Add(Me.RadioButton1)
        Me.GroupTempsCombat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupTempsCombat.ForeColor = System.Drawing.Color.Black
        Me.GroupTempsCombat.Location = New System.Drawing.Point(26, 137)
        Me.GroupTempsCombat.Name = "GroupTempsCombat"
        Me.GroupTempsCombat.Size = New System.Drawing.Size(334, 204)
        Me.GroupTempsCombat.TabIndex = 1
        Me.GroupTempsCombat.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(48, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(48, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(48, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(48, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(18, 168)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 23)
        Me.TextBox1.TabIndex = 8
        '
        'LabTempsCombat
        '
        Me.LabTempsCombat.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabTempsCombat.Location = New System.Drawing.Point(56, 11)
        Me.LabTempsCombat.Name = "LabTempsCombat"
        Me.LabTempsCombat.Size = New System.Drawing.Size(176, 20)
        Me.LabTempsCombat.TabIndex = 7
        Me.LabTempsCombat.Text = "Temps de combat"
        Me.LabTempsCombat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(14, 144)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(258, 24)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "Autre en secondes exp. 6 mn=360"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(14, 122)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "5"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(14, 100)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "4"
        '
        'RadioButton3
        '
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(14, 78)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(14, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(34, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(15, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "1 minute 30 sec."
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(144, 503)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 29
        Me.ButtonOK.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.RadioButton9)
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 348)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(334, 148)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(50, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(49, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label5.Location = New System.Drawing.Point(58, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 32)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Temps médical"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(19, 110)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(88, 23)
        Me.TextBox2.TabIndex = 3
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton9.Location = New System.Drawing.Point(14, 86)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(273, 21)
        Me.RadioButton9.TabIndex = 2
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Autre en secondes exp. 5 mn=300"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton8.Location = New System.Drawing.Point(14, 63)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "5"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton7.Location = New System.Drawing.Point(14, 40)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "2"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'GroupScoreboard
        '
        Me.GroupScoreboard.Controls.Add(Me.Label8)
        Me.GroupScoreboard.Controls.Add(Me.RadioSBEU)
        Me.GroupScoreboard.Controls.Add(Me.RadioSBFR)
        Me.GroupScoreboard.Location = New System.Drawing.Point(25, 45)
        Me.GroupScoreboard.Name = "GroupScoreboard"
        Me.GroupScoreboard.Size = New System.Drawing.Size(334, 88)
        Me.GroupScoreboard.TabIndex = 31
        Me.GroupScoreboard.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label8.Location = New System.Drawing.Point(79, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(176, 32)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Scoreboard"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioSBEU
        '
        Me.RadioSBEU.AutoSize = True
        Me.RadioSBEU.Checked = True
        Me.RadioSBEU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioSBEU.Location = New System.Drawing.Point(32, 34)
        Me.RadioSBEU.Name = "RadioSBEU"
        Me.RadioSBEU.Size = New System.Drawing.Size(96, 21)
        Me.RadioSBEU.TabIndex = 1
        Me.RadioSBEU.TabStop = True
        Me.RadioSBEU.Text = "European"
        Me.RadioSBEU.UseVisualStyleBackColor = True
        '
        'RadioSBFR
        '
        Me.RadioSBFR.AutoSize = True
        Me.RadioSBFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioSBFR.Location = New System.Drawing.Point(32, 61)
        Me.RadioSBFR.Name = "RadioSBFR"
        Me.RadioSBFR.Size = New System.Drawing.Size(76, 21)
        Me.RadioSBFR.TabIndex = 0
        Me.RadioSBFR.Text = "French"
        Me.RadioSBFR.UseVisualStyleBackColor = True
        '
        'CheckBox_Individuel
        '
        Me.CheckBox_Individuel.AutoSize = True
        Me.CheckBox_Individuel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox_Individuel.Location = New System.Drawing.Point(54, 25)
        Me.CheckBox_Individuel.Name = "CheckBox_Individuel"
        Me.CheckBox_Individuel.Size = New System.Drawing.Size(96, 21)
        Me.CheckBox_Individuel.TabIndex = 32
        Me.CheckBox_Individuel.Text = "Individuel"
        Me.CheckBox_Individuel.UseVisualStyleBackColor = True
        '
        'CheckBox_Equipe
        '
        Me.CheckBox_Equipe.AutoSize = True
        Me.CheckBox_Equipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox_Equipe.Location = New System.Drawing.Point(217, 22)
        Me.CheckBox_Equipe.Name = "CheckBox_Equipe"
        Me.CheckBox_Equipe.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox_Equipe.TabIndex = 32
        Me.CheckBox_Equipe.Text = "Equipe"
        Me.CheckBox_Equipe.UseVisualStyleBackColor = True
        '
        'Picture_Team3
        '
        Me.Picture_Team3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture_Team3.Image = Global.DortaTro.My.Resources.Resources.judoka3
        Me.Picture_Team3.Location = New System.Drawing.Point(310, 16)
        Me.Picture_Team3.Name = "Picture_Team3"
        Me.Picture_Team3.Size = New System.Drawing.Size(48, 29)
        Me.Picture_Team3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Team3.TabIndex = 33
        Me.Picture_Team3.TabStop = False
        '
        'FormOptionsFight
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(384, 552)
        Me.Controls.Add(Me.Picture_Team3)
        Me.Controls.Add(Me.CheckBox_Equipe)
        Me.Controls.Add(Me.CheckBox_Individuel)
        Me.Controls.Add(Me.GroupScoreboard)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupTempsCombat)
        Me.Name = "FormOptionsFight"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OptionsFighting"
        Me.GroupTempsCombat.ResumeLayout(False)
        Me.GroupTempsCombat.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupScoreboard.ResumeLayout(False)
        Me.GroupScoreboard.PerformLayout()
        CType(Me.Picture_Team3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupTempsCombat As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabTempsCombat As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupScoreboard As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadioSBEU As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSBFR As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_Individuel As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Equipe As System.Windows.Forms.CheckBox
    Friend WithEvents Picture_Team3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
