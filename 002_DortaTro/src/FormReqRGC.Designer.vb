<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReqRGC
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
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ButOK = New System.Windows.Forms.Button
        Me.ButAnnuler = New System.Windows.Forms.Button
        Me.LabelEntete = New System.Windows.Forms.Label
        Me.LabelPied = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(13, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(551, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(580, 27)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(318, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(13, 58)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(775, 20)
        Me.TextBox3.TabIndex = 2
        '
        'ButOK
        '
        Me.ButOK.Location = New System.Drawing.Point(823, 87)
        Me.ButOK.Name = "ButOK"
        Me.ButOK.Size = New System.Drawing.Size(75, 23)
        Me.ButOK.TabIndex = 4
        Me.ButOK.Text = "OK"
        Me.ButOK.UseVisualStyleBackColor = True
        '
        'ButAnnuler
        '
        Me.ButAnnuler.Location = New System.Drawing.Point(823, 114)
        Me.ButAnnuler.Name = "ButAnnuler"
        Me.ButAnnuler.Size = New System.Drawing.Size(75, 23)
        Me.ButAnnuler.TabIndex = 5
        Me.ButAnnuler.Text = "Button2"
        Me.ButAnnuler.UseVisualStyleBackColor = True
        '
        'LabelEntete
        '
        Me.LabelEntete.AutoSize = True
        Me.LabelEntete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEntete.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabelEntete.Location = New System.Drawing.Point(13, 5)
        Me.LabelEntete.Name = "LabelEntete"
        Me.LabelEntete.Size = New System.Drawing.Size(136, 13)
        Me.LabelEntete.TabIndex = 9
        Me.LabelEntete.Text = "Entête du rapport RGC"
        '
        'LabelPied
        '
        Me.LabelPied.AutoSize = True
        Me.LabelPied.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPied.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabelPied.Location = New System.Drawing.Point(14, 96)
        Me.LabelPied.Name = "LabelPied"
        Me.LabelPied.Size = New System.Drawing.Size(174, 13)
        Me.LabelPied.TabIndex = 10
        Me.LabelPied.Text = "Pied de page du rapport RGC"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(14, 117)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(775, 20)
        Me.TextBox4.TabIndex = 11
        '
        'FormReqRGC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(918, 159)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.LabelPied)
        Me.Controls.Add(Me.LabelEntete)
        Me.Controls.Add(Me.ButAnnuler)
        Me.Controls.Add(Me.ButOK)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "FormReqRGC"
        Me.Text = "Relation Grades Championnats"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ButOK As System.Windows.Forms.Button
    Friend WithEvents ButAnnuler As System.Windows.Forms.Button
    Friend WithEvents LabelEntete As System.Windows.Forms.Label
    Friend WithEvents LabelPied As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
End Class
