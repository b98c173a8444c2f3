<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2Poules
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2Poules))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButPoule1 = New System.Windows.Forms.Button
        Me.ButPoule2 = New System.Windows.Forms.Button
        Me.LabVainqueur = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.Labelc1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.LabClassement = New System.Windows.Forms.Label
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.LabRGC = New System.Windows.Forms.Label
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.Lab3E = New System.Windows.Forms.Label
        Me.LabRGS = New System.Windows.Forms.Label
        Me.PictPrintMulti = New System.Windows.Forms.PictureBox
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictPrintMulti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.CausesValidation = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(56, 72)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(428, 24)
        Me.TextBox1.TabIndex = 330
        Me.TextBox1.Text = "TextBox1"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.CausesValidation = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(56, 200)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(428, 24)
        Me.TextBox2.TabIndex = 331
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightGray
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.CausesValidation = False
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox5.Location = New System.Drawing.Point(232, 136)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(428, 24)
        Me.TextBox5.TabIndex = 332
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.LightGray
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.CausesValidation = False
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox50.Location = New System.Drawing.Point(56, 136)
        Me.TextBox50.Multiline = True
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(144, 20)
        Me.TextBox50.TabIndex = 333
        Me.TextBox50.Tag = "%"
        Me.TextBox50.Text = "TextBox50"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.CausesValidation = False
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(204, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 28)
        Me.Label1.TabIndex = 334
        Me.Label1.Text = "F"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.CausesValidation = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox3.Location = New System.Drawing.Point(56, 291)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(428, 24)
        Me.TextBox3.TabIndex = 335
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.CausesValidation = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.Location = New System.Drawing.Point(56, 378)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(428, 24)
        Me.TextBox4.TabIndex = 336
        Me.TextBox4.Text = "TextBox4"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.CausesValidation = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox6.Location = New System.Drawing.Point(232, 334)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(428, 24)
        Me.TextBox6.TabIndex = 337
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.CausesValidation = False
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox51.Location = New System.Drawing.Point(56, 334)
        Me.TextBox51.Multiline = True
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(144, 20)
        Me.TextBox51.TabIndex = 338
        Me.TextBox51.Tag = "%"
        Me.TextBox51.Text = "TextBox51"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.CausesValidation = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(204, 330)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 28)
        Me.Label2.TabIndex = 339
        Me.Label2.Text = "3"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButPoule1
        '
        Me.ButPoule1.BackColor = System.Drawing.Color.GreenYellow
        Me.ButPoule1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButPoule1.Location = New System.Drawing.Point(15, 65)
        Me.ButPoule1.Name = "ButPoule1"
        Me.ButPoule1.Size = New System.Drawing.Size(36, 36)
        Me.ButPoule1.TabIndex = 343
        Me.ButPoule1.Text = "1"
        Me.ButPoule1.UseVisualStyleBackColor = False
        '
        'ButPoule2
        '
        Me.ButPoule2.BackColor = System.Drawing.Color.GreenYellow
        Me.ButPoule2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButPoule2.Location = New System.Drawing.Point(15, 193)
        Me.ButPoule2.Name = "ButPoule2"
        Me.ButPoule2.Size = New System.Drawing.Size(36, 36)
        Me.ButPoule2.TabIndex = 344
        Me.ButPoule2.Text = "2"
        Me.ButPoule2.UseVisualStyleBackColor = False
        '
        'LabVainqueur
        '
        Me.LabVainqueur.BackColor = System.Drawing.Color.Transparent
        Me.LabVainqueur.CausesValidation = False
        Me.LabVainqueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabVainqueur.ForeColor = System.Drawing.Color.Navy
        Me.LabVainqueur.Location = New System.Drawing.Point(579, 117)
        Me.LabVainqueur.Name = "LabVainqueur"
        Me.LabVainqueur.Size = New System.Drawing.Size(79, 16)
        Me.LabVainqueur.TabIndex = 359
        Me.LabVainqueur.Text = "VAINQUEUR"
        Me.LabVainqueur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.White
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox73.CausesValidation = False
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox73.Location = New System.Drawing.Point(52, 450)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(692, 26)
        Me.TextBox73.TabIndex = 347
        Me.TextBox73.Text = "TextBox73"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.White
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox74.CausesValidation = False
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox74.Location = New System.Drawing.Point(52, 476)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(692, 26)
        Me.TextBox74.TabIndex = 348
        Me.TextBox74.Text = "TextBox74"
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox75.CausesValidation = False
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox75.Location = New System.Drawing.Point(52, 502)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(692, 26)
        Me.TextBox75.TabIndex = 349
        Me.TextBox75.Text = "TextBox75"
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.White
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox76.CausesValidation = False
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox76.Location = New System.Drawing.Point(52, 528)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(692, 26)
        Me.TextBox76.TabIndex = 350
        Me.TextBox76.Text = "TextBox76"
        '
        'Labelc1
        '
        Me.Labelc1.BackColor = System.Drawing.Color.Transparent
        Me.Labelc1.Enabled = False
        Me.Labelc1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelc1.ForeColor = System.Drawing.Color.Navy
        Me.Labelc1.Location = New System.Drawing.Point(28, 448)
        Me.Labelc1.Name = "Labelc1"
        Me.Labelc1.Size = New System.Drawing.Size(23, 25)
        Me.Labelc1.TabIndex = 351
        Me.Labelc1.Text = "1-"
        Me.Labelc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Enabled = False
        Me.Label24.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Navy
        Me.Label24.Location = New System.Drawing.Point(28, 473)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 28)
        Me.Label24.TabIndex = 352
        Me.Label24.Text = "2-"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Enabled = False
        Me.Label25.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(28, 501)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 27)
        Me.Label25.TabIndex = 353
        Me.Label25.Text = "3-"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Enabled = False
        Me.Label27.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(28, 528)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 25)
        Me.Label27.TabIndex = 354
        Me.Label27.Text = "3-"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabClassement
        '
        Me.LabClassement.BackColor = System.Drawing.Color.Transparent
        Me.LabClassement.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabClassement.ForeColor = System.Drawing.Color.Navy
        Me.LabClassement.Location = New System.Drawing.Point(312, 428)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(170, 17)
        Me.LabClassement.TabIndex = 355
        Me.LabClassement.Text = "CLASSEMENT"
        Me.LabClassement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictPrintIcon
        '
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.Location = New System.Drawing.Point(716, 40)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictPrintIcon.TabIndex = 356
        Me.PictPrintIcon.TabStop = False
        '
        'LabRGC
        '
        Me.LabRGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGC.ForeColor = System.Drawing.Color.Green
        Me.LabRGC.Location = New System.Drawing.Point(658, 42)
        Me.LabRGC.Name = "LabRGC"
        Me.LabRGC.Size = New System.Drawing.Size(36, 14)
        Me.LabRGC.TabIndex = 357
        Me.LabRGC.Text = "PTS"
        Me.LabRGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabRGC.Visible = False
        '
        'ButRéseau
        '
        Me.ButRéseau.Location = New System.Drawing.Point(716, 117)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(30, 23)
        Me.ButRéseau.TabIndex = 358
        Me.ButRéseau.Text = "R"
        Me.ButRéseau.UseVisualStyleBackColor = True
        Me.ButRéseau.Visible = False
        '
        'Lab3E
        '
        Me.Lab3E.BackColor = System.Drawing.Color.Transparent
        Me.Lab3E.CausesValidation = False
        Me.Lab3E.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3E.ForeColor = System.Drawing.Color.Navy
        Me.Lab3E.Location = New System.Drawing.Point(618, 308)
        Me.Lab3E.Name = "Lab3E"
        Me.Lab3E.Size = New System.Drawing.Size(41, 21)
        Me.Lab3E.TabIndex = 360
        Me.Lab3E.Text = "3E"
        Me.Lab3E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabRGS
        '
        Me.LabRGS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRGS.ForeColor = System.Drawing.Color.Green
        Me.LabRGS.Location = New System.Drawing.Point(658, 58)
        Me.LabRGS.Name = "LabRGS"
        Me.LabRGS.Size = New System.Drawing.Size(36, 14)
        Me.LabRGS.TabIndex = 1151
        Me.LabRGS.Text = "RGC"
        Me.LabRGS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictPrintMulti
        '
        Me.PictPrintMulti.Image = CType(resources.GetObject("PictPrintMulti.Image"), System.Drawing.Image)
        Me.PictPrintMulti.Location = New System.Drawing.Point(716, 76)
        Me.PictPrintMulti.Name = "PictPrintMulti"
        Me.PictPrintMulti.Size = New System.Drawing.Size(34, 30)
        Me.PictPrintMulti.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictPrintMulti.TabIndex = 1179
        Me.PictPrintMulti.TabStop = False
        '
        'Form2Poules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.PictPrintMulti)
        Me.Controls.Add(Me.LabRGS)
        Me.Controls.Add(Me.Lab3E)
        Me.Controls.Add(Me.LabVainqueur)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.LabRGC)
        Me.Controls.Add(Me.PictPrintIcon)
        Me.Controls.Add(Me.LabClassement)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Labelc1)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.ButPoule2)
        Me.Controls.Add(Me.ButPoule1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.KeyPreview = True
        Me.Name = "Form2Poules"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2Poules"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictPrintIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictPrintMulti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButPoule1 As System.Windows.Forms.Button
    Friend WithEvents ButPoule2 As System.Windows.Forms.Button
    Friend WithEvents LabVainqueur As System.Windows.Forms.Label
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Labelc1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents LabRGC As System.Windows.Forms.Label
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents Lab3E As System.Windows.Forms.Label
    Friend WithEvents LabRGS As System.Windows.Forms.Label
    Friend WithEvents PictPrintMulti As System.Windows.Forms.PictureBox

End Class
