<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMinuterie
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
        Me.components = New System.ComponentModel.Container
        Me.ButtonFermer = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button2 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonPlus = New System.Windows.Forms.Button
        Me.ButtonMoins = New System.Windows.Forms.Button
        Me.ButtonDémarrer = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButtonFermer
        '
        Me.ButtonFermer.BackColor = System.Drawing.Color.Black
        Me.ButtonFermer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonFermer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFermer.ForeColor = System.Drawing.Color.White
        Me.ButtonFermer.Location = New System.Drawing.Point(361, 507)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFermer.TabIndex = 0
        Me.ButtonFermer.Text = "Fermer"
        Me.ButtonFermer.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 140.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(158, 182)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(476, 228)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "0:00"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.ForeColor = System.Drawing.Color.LawnGreen
        Me.ProgressBar1.Location = New System.Drawing.Point(97, 135)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(599, 323)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.Location = New System.Drawing.Point(361, 536)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Reset"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Timer1
        '
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(97, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(599, 52)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Break before next match"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonPlus
        '
        Me.ButtonPlus.BackColor = System.Drawing.Color.Black
        Me.ButtonPlus.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonPlus.FlatAppearance.BorderSize = 0
        Me.ButtonPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPlus.ForeColor = System.Drawing.Color.White
        Me.ButtonPlus.Location = New System.Drawing.Point(271, 476)
        Me.ButtonPlus.Name = "ButtonPlus"
        Me.ButtonPlus.Size = New System.Drawing.Size(75, 40)
        Me.ButtonPlus.TabIndex = 4
        Me.ButtonPlus.Text = "+"
        Me.ButtonPlus.UseVisualStyleBackColor = False
        '
        'ButtonMoins
        '
        Me.ButtonMoins.BackColor = System.Drawing.Color.Black
        Me.ButtonMoins.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonMoins.FlatAppearance.BorderSize = 0
        Me.ButtonMoins.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoins.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoins.ForeColor = System.Drawing.Color.White
        Me.ButtonMoins.Location = New System.Drawing.Point(453, 476)
        Me.ButtonMoins.Name = "ButtonMoins"
        Me.ButtonMoins.Size = New System.Drawing.Size(75, 40)
        Me.ButtonMoins.TabIndex = 4
        Me.ButtonMoins.Text = "-"
        Me.ButtonMoins.UseVisualStyleBackColor = False
        '
        'ButtonDémarrer
        '
        Me.ButtonDémarrer.BackColor = System.Drawing.Color.Black
        Me.ButtonDémarrer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonDémarrer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDémarrer.ForeColor = System.Drawing.Color.White
        Me.ButtonDémarrer.Location = New System.Drawing.Point(361, 478)
        Me.ButtonDémarrer.Name = "ButtonDémarrer"
        Me.ButtonDémarrer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDémarrer.TabIndex = 0
        Me.ButtonDémarrer.Text = "Start"
        Me.ButtonDémarrer.UseVisualStyleBackColor = False
        '
        'FormMinuterie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(792, 592)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonMoins)
        Me.Controls.Add(Me.ButtonPlus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonDémarrer)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.ProgressBar1)
        Me.KeyPreview = True
        Me.Name = "FormMinuterie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonPlus As System.Windows.Forms.Button
    Friend WithEvents ButtonMoins As System.Windows.Forms.Button
    Friend WithEvents ButtonDémarrer As System.Windows.Forms.Button
End Class
