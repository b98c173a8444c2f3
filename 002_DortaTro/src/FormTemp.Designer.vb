<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTemp
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelTeam = New System.Windows.Forms.Panel
        Me.Cbt1 = New System.Windows.Forms.Label
        Me.Cbt2 = New System.Windows.Forms.Label
        Me.Cbt3 = New System.Windows.Forms.Label
        Me.Cbt4 = New System.Windows.Forms.Label
        Me.Cbt5 = New System.Windows.Forms.Label
        Me.Cbt6 = New System.Windows.Forms.Label
        Me.Cbt7 = New System.Windows.Forms.Label
        Me.Lab_FI = New System.Windows.Forms.Label
        Me.Lab_nb_V_R = New System.Windows.Forms.Label
        Me.Lab_nb_V_B = New System.Windows.Forms.Label
        Me.Lab_nb_FI_R = New System.Windows.Forms.Label
        Me.Lab_nb_FI_B = New System.Windows.Forms.Label
        Me.Lab_nb_PTS_R = New System.Windows.Forms.Label
        Me.Lab_nb_PTS_B = New System.Windows.Forms.Label
        Me.Lab_V = New System.Windows.Forms.Label
        Me.Lab_PTS = New System.Windows.Forms.Label
        Me.But_OK_Team = New System.Windows.Forms.Button
        Me.PanelTeam.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(189, 162)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(548, 81)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'PanelTeam
        '
        Me.PanelTeam.BackColor = System.Drawing.Color.DimGray
        Me.PanelTeam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTeam.Controls.Add(Me.But_OK_Team)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_PTS_B)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_FI_B)
        Me.PanelTeam.Controls.Add(Me.Lab_V)
        Me.PanelTeam.Controls.Add(Me.Lab_FI)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_V_B)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_PTS_R)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_FI_R)
        Me.PanelTeam.Controls.Add(Me.Lab_nb_V_R)
        Me.PanelTeam.Controls.Add(Me.Cbt7)
        Me.PanelTeam.Controls.Add(Me.Cbt6)
        Me.PanelTeam.Controls.Add(Me.Cbt5)
        Me.PanelTeam.Controls.Add(Me.Cbt4)
        Me.PanelTeam.Controls.Add(Me.Cbt3)
        Me.PanelTeam.Controls.Add(Me.Cbt2)
        Me.PanelTeam.Controls.Add(Me.Cbt1)
        Me.PanelTeam.Controls.Add(Me.Lab_PTS)
        Me.PanelTeam.Location = New System.Drawing.Point(252, 372)
        Me.PanelTeam.Name = "PanelTeam"
        Me.PanelTeam.Size = New System.Drawing.Size(462, 74)
        Me.PanelTeam.TabIndex = 1
        '
        'Cbt1
        '
        Me.Cbt1.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt1.Location = New System.Drawing.Point(5, 16)
        Me.Cbt1.Name = "Cbt1"
        Me.Cbt1.Size = New System.Drawing.Size(24, 38)
        Me.Cbt1.TabIndex = 2
        Me.Cbt1.Text = "1"
        Me.Cbt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt2
        '
        Me.Cbt2.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt2.Location = New System.Drawing.Point(35, 17)
        Me.Cbt2.Name = "Cbt2"
        Me.Cbt2.Size = New System.Drawing.Size(24, 38)
        Me.Cbt2.TabIndex = 2
        Me.Cbt2.Text = "2"
        Me.Cbt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt3
        '
        Me.Cbt3.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt3.Location = New System.Drawing.Point(65, 17)
        Me.Cbt3.Name = "Cbt3"
        Me.Cbt3.Size = New System.Drawing.Size(24, 38)
        Me.Cbt3.TabIndex = 2
        Me.Cbt3.Text = "3"
        Me.Cbt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt4
        '
        Me.Cbt4.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt4.Location = New System.Drawing.Point(95, 17)
        Me.Cbt4.Name = "Cbt4"
        Me.Cbt4.Size = New System.Drawing.Size(24, 38)
        Me.Cbt4.TabIndex = 2
        Me.Cbt4.Text = "4"
        Me.Cbt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt5
        '
        Me.Cbt5.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt5.Location = New System.Drawing.Point(125, 17)
        Me.Cbt5.Name = "Cbt5"
        Me.Cbt5.Size = New System.Drawing.Size(24, 38)
        Me.Cbt5.TabIndex = 2
        Me.Cbt5.Text = "5"
        Me.Cbt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt6
        '
        Me.Cbt6.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt6.Location = New System.Drawing.Point(155, 17)
        Me.Cbt6.Name = "Cbt6"
        Me.Cbt6.Size = New System.Drawing.Size(24, 38)
        Me.Cbt6.TabIndex = 2
        Me.Cbt6.Text = "6"
        Me.Cbt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cbt7
        '
        Me.Cbt7.BackColor = System.Drawing.Color.DarkGray
        Me.Cbt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cbt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbt7.Location = New System.Drawing.Point(185, 16)
        Me.Cbt7.Name = "Cbt7"
        Me.Cbt7.Size = New System.Drawing.Size(24, 38)
        Me.Cbt7.TabIndex = 2
        Me.Cbt7.Text = "7"
        Me.Cbt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_FI
        '
        Me.Lab_FI.BackColor = System.Drawing.Color.DimGray
        Me.Lab_FI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_FI.ForeColor = System.Drawing.Color.Black
        Me.Lab_FI.Location = New System.Drawing.Point(273, 22)
        Me.Lab_FI.Name = "Lab_FI"
        Me.Lab_FI.Size = New System.Drawing.Size(21, 22)
        Me.Lab_FI.TabIndex = 2
        Me.Lab_FI.Text = "FI"
        Me.Lab_FI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_nb_V_R
        '
        Me.Lab_nb_V_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_V_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_V_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_V_R.Location = New System.Drawing.Point(241, 11)
        Me.Lab_nb_V_R.Name = "Lab_nb_V_R"
        Me.Lab_nb_V_R.Size = New System.Drawing.Size(28, 23)
        Me.Lab_nb_V_R.TabIndex = 2
        Me.Lab_nb_V_R.Text = "7"
        Me.Lab_nb_V_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_V_B
        '
        Me.Lab_nb_V_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_V_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_V_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_V_B.Location = New System.Drawing.Point(241, 36)
        Me.Lab_nb_V_B.Name = "Lab_nb_V_B"
        Me.Lab_nb_V_B.Size = New System.Drawing.Size(28, 23)
        Me.Lab_nb_V_B.TabIndex = 2
        Me.Lab_nb_V_B.Text = "3"
        Me.Lab_nb_V_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_FI_R
        '
        Me.Lab_nb_FI_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_FI_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_FI_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_FI_R.Location = New System.Drawing.Point(297, 12)
        Me.Lab_nb_FI_R.Name = "Lab_nb_FI_R"
        Me.Lab_nb_FI_R.Size = New System.Drawing.Size(37, 23)
        Me.Lab_nb_FI_R.TabIndex = 2
        Me.Lab_nb_FI_R.Text = "7"
        Me.Lab_nb_FI_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_FI_B
        '
        Me.Lab_nb_FI_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_FI_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_FI_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_FI_B.Location = New System.Drawing.Point(297, 37)
        Me.Lab_nb_FI_B.Name = "Lab_nb_FI_B"
        Me.Lab_nb_FI_B.Size = New System.Drawing.Size(37, 23)
        Me.Lab_nb_FI_B.TabIndex = 2
        Me.Lab_nb_FI_B.Text = "3"
        Me.Lab_nb_FI_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_PTS_R
        '
        Me.Lab_nb_PTS_R.BackColor = System.Drawing.Color.White
        Me.Lab_nb_PTS_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_PTS_R.ForeColor = System.Drawing.Color.Red
        Me.Lab_nb_PTS_R.Location = New System.Drawing.Point(371, 12)
        Me.Lab_nb_PTS_R.Name = "Lab_nb_PTS_R"
        Me.Lab_nb_PTS_R.Size = New System.Drawing.Size(41, 23)
        Me.Lab_nb_PTS_R.TabIndex = 2
        Me.Lab_nb_PTS_R.Text = "200"
        Me.Lab_nb_PTS_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_nb_PTS_B
        '
        Me.Lab_nb_PTS_B.BackColor = System.Drawing.Color.White
        Me.Lab_nb_PTS_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lab_nb_PTS_B.ForeColor = System.Drawing.Color.Navy
        Me.Lab_nb_PTS_B.Location = New System.Drawing.Point(371, 37)
        Me.Lab_nb_PTS_B.Name = "Lab_nb_PTS_B"
        Me.Lab_nb_PTS_B.Size = New System.Drawing.Size(41, 23)
        Me.Lab_nb_PTS_B.TabIndex = 2
        Me.Lab_nb_PTS_B.Text = "21"
        Me.Lab_nb_PTS_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_V
        '
        Me.Lab_V.BackColor = System.Drawing.Color.DimGray
        Me.Lab_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_V.ForeColor = System.Drawing.Color.Black
        Me.Lab_V.Location = New System.Drawing.Point(221, 21)
        Me.Lab_V.Name = "Lab_V"
        Me.Lab_V.Size = New System.Drawing.Size(18, 22)
        Me.Lab_V.TabIndex = 2
        Me.Lab_V.Text = "V"
        Me.Lab_V.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_PTS
        '
        Me.Lab_PTS.BackColor = System.Drawing.Color.DimGray
        Me.Lab_PTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_PTS.ForeColor = System.Drawing.Color.Black
        Me.Lab_PTS.Location = New System.Drawing.Point(336, 22)
        Me.Lab_PTS.Name = "Lab_PTS"
        Me.Lab_PTS.Size = New System.Drawing.Size(34, 22)
        Me.Lab_PTS.TabIndex = 2
        Me.Lab_PTS.Text = "PTS"
        Me.Lab_PTS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'But_OK_Team
        '
        Me.But_OK_Team.BackColor = System.Drawing.Color.LightGreen
        Me.But_OK_Team.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_OK_Team.ForeColor = System.Drawing.Color.Black
        Me.But_OK_Team.Location = New System.Drawing.Point(417, 26)
        Me.But_OK_Team.Name = "But_OK_Team"
        Me.But_OK_Team.Size = New System.Drawing.Size(33, 23)
        Me.But_OK_Team.TabIndex = 2
        Me.But_OK_Team.Text = "OK"
        Me.But_OK_Team.UseVisualStyleBackColor = False
        '
        'FormTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1016, 741)
        Me.Controls.Add(Me.PanelTeam)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormTemp"
        Me.Text = "FormTemp"
        Me.PanelTeam.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelTeam As System.Windows.Forms.Panel
    Friend WithEvents Cbt1 As System.Windows.Forms.Label
    Friend WithEvents Lab_nb_V_R As System.Windows.Forms.Label
    Friend WithEvents Lab_FI As System.Windows.Forms.Label
    Friend WithEvents Cbt7 As System.Windows.Forms.Label
    Friend WithEvents Cbt6 As System.Windows.Forms.Label
    Friend WithEvents Cbt5 As System.Windows.Forms.Label
    Friend WithEvents Cbt4 As System.Windows.Forms.Label
    Friend WithEvents Cbt3 As System.Windows.Forms.Label
    Friend WithEvents Cbt2 As System.Windows.Forms.Label
    Friend WithEvents Lab_nb_V_B As System.Windows.Forms.Label
    Friend WithEvents Lab_nb_PTS_B As System.Windows.Forms.Label
    Friend WithEvents Lab_nb_FI_B As System.Windows.Forms.Label
    Friend WithEvents Lab_nb_PTS_R As System.Windows.Forms.Label
    Friend WithEvents Lab_nb_FI_R As System.Windows.Forms.Label
    Friend WithEvents Lab_V As System.Windows.Forms.Label
    Friend WithEvents Lab_PTS As System.Windows.Forms.Label
    Friend WithEvents But_OK_Team As System.Windows.Forms.Button
End Class
