<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptionDuo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadNBJuges3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadNBJuges4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadNBJuges5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadNBJuges6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadNBJuges7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadBlueStart As System.Windows.Forms.RadioButton
    Friend WithEvents RadRedStart As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabAffScore As System.Windows.Forms.Label
    Friend WithEvents RadDécimal As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Rad3Séries As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Rad4Séries As System.Windows.Forms.RadioButton
    Friend WithEvents RadEnlevées As System.Windows.Forms.RadioButton
    Friend WithEvents RadGardées As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadàDroite As System.Windows.Forms.RadioButton
    Friend WithEvents RadàGauche As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Rad1Série As System.Windows.Forms.RadioButton
    Friend WithEvents Rad2Séries As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadNBJuges7 = New System.Windows.Forms.RadioButton
        Me.RadNBJuges6 = New System.Windows.Forms.RadioButton
        Me.RadNBJuges5 = New System.Windows.Forms.RadioButton
        Me.RadNBJuges4 = New System.Windows.Forms.RadioButton
        Me.RadNBJuges3 = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RadRedStart = New System.Windows.Forms.RadioButton
        Me.RadBlueStart = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabAffScore = New System.Windows.Forms.Label
        Me.RadDécimal = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Rad3Séries = New System.Windows.Forms.RadioButton
        Me.Rad4Séries = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.RadGardées = New System.Windows.Forms.RadioButton
        Me.RadEnlevées = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.RadàGauche = New System.Windows.Forms.RadioButton
        Me.RadàDroite = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Rad2Séries = New System.Windows.Forms.RadioButton
        Me.Rad1Série = New System.Windows.Forms.RadioButton
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Pink
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(152, 482)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.RadNBJuges7)
        Me.Panel1.Controls.Add(Me.RadNBJuges6)
        Me.Panel1.Controls.Add(Me.RadNBJuges5)
        Me.Panel1.Controls.Add(Me.RadNBJuges4)
        Me.Panel1.Controls.Add(Me.RadNBJuges3)
        Me.Panel1.Location = New System.Drawing.Point(28, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(152, 168)
        Me.Panel1.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 36)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Nombre de juges"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadNBJuges7
        '
        Me.RadNBJuges7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadNBJuges7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadNBJuges7.Location = New System.Drawing.Point(40, 135)
        Me.RadNBJuges7.Name = "RadNBJuges7"
        Me.RadNBJuges7.Size = New System.Drawing.Size(56, 24)
        Me.RadNBJuges7.TabIndex = 4
        Me.RadNBJuges7.Text = "- 7"
        '
        'RadNBJuges6
        '
        Me.RadNBJuges6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadNBJuges6.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadNBJuges6.Location = New System.Drawing.Point(40, 111)
        Me.RadNBJuges6.Name = "RadNBJuges6"
        Me.RadNBJuges6.Size = New System.Drawing.Size(56, 24)
        Me.RadNBJuges6.TabIndex = 3
        Me.RadNBJuges6.Text = "- 6"
        '
        'RadNBJuges5
        '
        Me.RadNBJuges5.Checked = True
        Me.RadNBJuges5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadNBJuges5.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadNBJuges5.Location = New System.Drawing.Point(40, 87)
        Me.RadNBJuges5.Name = "RadNBJuges5"
        Me.RadNBJuges5.Size = New System.Drawing.Size(56, 24)
        Me.RadNBJuges5.TabIndex = 2
        Me.RadNBJuges5.TabStop = True
        Me.RadNBJuges5.Text = "- 5"
        '
        'RadNBJuges4
        '
        Me.RadNBJuges4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadNBJuges4.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadNBJuges4.Location = New System.Drawing.Point(40, 63)
        Me.RadNBJuges4.Name = "RadNBJuges4"
        Me.RadNBJuges4.Size = New System.Drawing.Size(56, 24)
        Me.RadNBJuges4.TabIndex = 1
        Me.RadNBJuges4.Text = "- 4"
        '
        'RadNBJuges3
        '
        Me.RadNBJuges3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadNBJuges3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadNBJuges3.Location = New System.Drawing.Point(40, 39)
        Me.RadNBJuges3.Name = "RadNBJuges3"
        Me.RadNBJuges3.Size = New System.Drawing.Size(56, 24)
        Me.RadNBJuges3.TabIndex = 0
        Me.RadNBJuges3.Text = "- 3"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.RadRedStart)
        Me.Panel2.Controls.Add(Me.RadBlueStart)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(204, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(152, 168)
        Me.Panel2.TabIndex = 7
        '
        'RadRedStart
        '
        Me.RadRedStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadRedStart.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadRedStart.Location = New System.Drawing.Point(8, 96)
        Me.RadRedStart.Name = "RadRedStart"
        Me.RadRedStart.Size = New System.Drawing.Size(136, 24)
        Me.RadRedStart.TabIndex = 8
        Me.RadRedStart.Text = "Rouges commencent"
        '
        'RadBlueStart
        '
        Me.RadBlueStart.Checked = True
        Me.RadBlueStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadBlueStart.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadBlueStart.Location = New System.Drawing.Point(8, 56)
        Me.RadBlueStart.Name = "RadBlueStart"
        Me.RadBlueStart.Size = New System.Drawing.Size(136, 24)
        Me.RadBlueStart.TabIndex = 7
        Me.RadBlueStart.TabStop = True
        Me.RadBlueStart.Text = "Bleus commencent"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 50)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "En cas d'égalité"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LabAffScore)
        Me.Panel3.Controls.Add(Me.RadDécimal)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(27, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(328, 84)
        Me.Panel3.TabIndex = 8
        '
        'LabAffScore
        '
        Me.LabAffScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabAffScore.ForeColor = System.Drawing.Color.Black
        Me.LabAffScore.Location = New System.Drawing.Point(32, 7)
        Me.LabAffScore.Name = "LabAffScore"
        Me.LabAffScore.Size = New System.Drawing.Size(264, 24)
        Me.LabAffScore.TabIndex = 10
        Me.LabAffScore.Text = "Affichage du Score"
        Me.LabAffScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadDécimal
        '
        Me.RadDécimal.Checked = True
        Me.RadDécimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDécimal.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadDécimal.Location = New System.Drawing.Point(191, 41)
        Me.RadDécimal.Name = "RadDécimal"
        Me.RadDécimal.Size = New System.Drawing.Size(104, 24)
        Me.RadDécimal.TabIndex = 9
        Me.RadDécimal.TabStop = True
        Me.RadDécimal.Text = "Décimal"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(72, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 32)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "105,5"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Rad1Série)
        Me.Panel4.Controls.Add(Me.Rad2Séries)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Rad3Séries)
        Me.Panel4.Controls.Add(Me.Rad4Séries)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(29, 336)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(328, 64)
        Me.Panel4.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label9.Location = New System.Drawing.Point(255, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Label9"
        Me.Label9.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label8.Location = New System.Drawing.Point(16, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Label8"
        Me.Label8.Visible = False
        '
        'Rad3Séries
        '
        Me.Rad3Séries.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Rad3Séries.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Rad3Séries.Location = New System.Drawing.Point(170, 26)
        Me.Rad3Séries.Name = "Rad3Séries"
        Me.Rad3Séries.Size = New System.Drawing.Size(32, 24)
        Me.Rad3Séries.TabIndex = 2
        Me.Rad3Séries.Text = "3 "
        '
        'Rad4Séries
        '
        Me.Rad4Séries.Checked = True
        Me.Rad4Séries.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Rad4Séries.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Rad4Séries.Location = New System.Drawing.Point(216, 26)
        Me.Rad4Séries.Name = "Rad4Séries"
        Me.Rad4Séries.Size = New System.Drawing.Size(32, 24)
        Me.Rad4Séries.TabIndex = 1
        Me.Rad4Séries.TabStop = True
        Me.Rad4Séries.Text = "4 "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(33, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(260, 19)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Nombre de séries"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.RadGardées)
        Me.Panel5.Controls.Add(Me.RadEnlevées)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(28, 272)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(328, 56)
        Me.Panel5.TabIndex = 10
        '
        'RadGardées
        '
        Me.RadGardées.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadGardées.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadGardées.Location = New System.Drawing.Point(184, 20)
        Me.RadGardées.Name = "RadGardées"
        Me.RadGardées.Size = New System.Drawing.Size(104, 24)
        Me.RadGardées.TabIndex = 3
        Me.RadGardées.Text = "Gardées"
        '
        'RadEnlevées
        '
        Me.RadEnlevées.Checked = True
        Me.RadEnlevées.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadEnlevées.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadEnlevées.Location = New System.Drawing.Point(40, 20)
        Me.RadEnlevées.Name = "RadEnlevées"
        Me.RadEnlevées.Size = New System.Drawing.Size(104, 24)
        Me.RadEnlevées.TabIndex = 2
        Me.RadEnlevées.TabStop = True
        Me.RadEnlevées.Text = "Enlevées"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(68, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Notes extrèmes enlevées"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.RadàGauche)
        Me.Panel6.Controls.Add(Me.RadàDroite)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Location = New System.Drawing.Point(29, 408)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(328, 64)
        Me.Panel6.TabIndex = 11
        '
        'RadàGauche
        '
        Me.RadàGauche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadàGauche.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadàGauche.Location = New System.Drawing.Point(40, 24)
        Me.RadàGauche.Name = "RadàGauche"
        Me.RadàGauche.Size = New System.Drawing.Size(104, 24)
        Me.RadàGauche.TabIndex = 3
        Me.RadàGauche.Text = "A gauche"
        '
        'RadàDroite
        '
        Me.RadàDroite.Checked = True
        Me.RadàDroite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadàDroite.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadàDroite.Location = New System.Drawing.Point(184, 24)
        Me.RadàDroite.Name = "RadàDroite"
        Me.RadàDroite.Size = New System.Drawing.Size(104, 24)
        Me.RadàDroite.TabIndex = 2
        Me.RadàDroite.TabStop = True
        Me.RadàDroite.Text = "A droite"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(3, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(320, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Rouge à la droite de l'arbitre central"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rad2Séries
        '
        Me.Rad2Séries.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Rad2Séries.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Rad2Séries.Location = New System.Drawing.Point(124, 26)
        Me.Rad2Séries.Name = "Rad2Séries"
        Me.Rad2Séries.Size = New System.Drawing.Size(32, 24)
        Me.Rad2Séries.TabIndex = 5
        Me.Rad2Séries.Text = "2"
        '
        'Rad1Série
        '
        Me.Rad1Série.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Rad1Série.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Rad1Série.Location = New System.Drawing.Point(78, 26)
        Me.Rad1Série.Name = "Rad1Série"
        Me.Rad1Série.Size = New System.Drawing.Size(32, 24)
        Me.Rad1Série.TabIndex = 6
        Me.Rad1Série.Text = "1"
        '
        'FormOptionDuo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(384, 527)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOptionDuo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Duo Option"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
