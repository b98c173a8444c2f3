<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRequête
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

    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnul As System.Windows.Forms.Button
    Friend WithEvents LabTitre As System.Windows.Forms.Label
    Friend WithEvents LabCat As System.Windows.Forms.Label
    Friend WithEvents TextBoxTitre As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat As System.Windows.Forms.TextBox
    Friend WithEvents RadioJudo1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioDuo2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioFighting3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioNewaza4 As System.Windows.Forms.RadioButton
    Friend WithEvents LabType As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonAnnul = New System.Windows.Forms.Button
        Me.LabTitre = New System.Windows.Forms.Label
        Me.LabCat = New System.Windows.Forms.Label
        Me.TextBoxTitre = New System.Windows.Forms.TextBox
        Me.TextBoxCat = New System.Windows.Forms.TextBox
        Me.RadioJudo1 = New System.Windows.Forms.RadioButton
        Me.RadioDuo2 = New System.Windows.Forms.RadioButton
        Me.RadioFighting3 = New System.Windows.Forms.RadioButton
        Me.RadioNewaza4 = New System.Windows.Forms.RadioButton
        Me.LabType = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(216, 256)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "OK"
        '
        'ButtonAnnul
        '
        Me.ButtonAnnul.Location = New System.Drawing.Point(216, 288)
        Me.ButtonAnnul.Name = "ButtonAnnul"
        Me.ButtonAnnul.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAnnul.TabIndex = 1
        Me.ButtonAnnul.Text = "Annuler"
        '
        'LabTitre
        '
        Me.LabTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTitre.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabTitre.Location = New System.Drawing.Point(8, 42)
        Me.LabTitre.Name = "LabTitre"
        Me.LabTitre.Size = New System.Drawing.Size(264, 16)
        Me.LabTitre.TabIndex = 2
        Me.LabTitre.Text = "Entrez le titre 73"
        '
        'LabCat
        '
        Me.LabCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabCat.Location = New System.Drawing.Point(8, 125)
        Me.LabCat.Name = "LabCat"
        Me.LabCat.Size = New System.Drawing.Size(264, 16)
        Me.LabCat.TabIndex = 3
        Me.LabCat.Text = "Entrez le nom public 63 de la cat"
        '
        'TextBoxTitre
        '
        Me.TextBoxTitre.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTitre.Location = New System.Drawing.Point(8, 60)
        Me.TextBoxTitre.Name = "TextBoxTitre"
        Me.TextBoxTitre.Size = New System.Drawing.Size(304, 20)
        Me.TextBoxTitre.TabIndex = 4
        Me.TextBoxTitre.Text = "TextBox1"
        '
        'TextBoxCat
        '
        Me.TextBoxCat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat.Location = New System.Drawing.Point(8, 143)
        Me.TextBoxCat.MaxLength = 16
        Me.TextBoxCat.Name = "TextBoxCat"
        Me.TextBoxCat.Size = New System.Drawing.Size(304, 20)
        Me.TextBoxCat.TabIndex = 5
        Me.TextBoxCat.Text = "TextBox2"
        '
        'RadioJudo1
        '
        Me.RadioJudo1.Location = New System.Drawing.Point(16, 223)
        Me.RadioJudo1.Name = "RadioJudo1"
        Me.RadioJudo1.Size = New System.Drawing.Size(104, 24)
        Me.RadioJudo1.TabIndex = 6
        Me.RadioJudo1.Text = "Judo"
        '
        'RadioDuo2
        '
        Me.RadioDuo2.Location = New System.Drawing.Point(16, 247)
        Me.RadioDuo2.Name = "RadioDuo2"
        Me.RadioDuo2.Size = New System.Drawing.Size(104, 24)
        Me.RadioDuo2.TabIndex = 7
        Me.RadioDuo2.Text = "Duo"
        '
        'RadioFighting3
        '
        Me.RadioFighting3.Location = New System.Drawing.Point(16, 271)
        Me.RadioFighting3.Name = "RadioFighting3"
        Me.RadioFighting3.Size = New System.Drawing.Size(104, 24)
        Me.RadioFighting3.TabIndex = 8
        Me.RadioFighting3.Text = "Fighting"
        '
        'RadioNewaza4
        '
        Me.RadioNewaza4.Location = New System.Drawing.Point(16, 295)
        Me.RadioNewaza4.Name = "RadioNewaza4"
        Me.RadioNewaza4.Size = New System.Drawing.Size(104, 24)
        Me.RadioNewaza4.TabIndex = 9
        Me.RadioNewaza4.Text = "Ne waza"
        '
        'LabType
        '
        Me.LabType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabType.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabType.Location = New System.Drawing.Point(8, 207)
        Me.LabType.Name = "LabType"
        Me.LabType.Size = New System.Drawing.Size(264, 16)
        Me.LabType.TabIndex = 10
        Me.LabType.Text = "Type de compét 167"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 24)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(16, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(16, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 24)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormRequête
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(320, 342)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabType)
        Me.Controls.Add(Me.RadioNewaza4)
        Me.Controls.Add(Me.RadioFighting3)
        Me.Controls.Add(Me.RadioDuo2)
        Me.Controls.Add(Me.RadioJudo1)
        Me.Controls.Add(Me.TextBoxCat)
        Me.Controls.Add(Me.TextBoxTitre)
        Me.Controls.Add(Me.LabCat)
        Me.Controls.Add(Me.LabTitre)
        Me.Controls.Add(Me.ButtonAnnul)
        Me.Controls.Add(Me.ButtonOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FormRequête"
        Me.Text = "Infos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
