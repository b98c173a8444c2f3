<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChoixImport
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
        Me.ButtonImportFFJDA = New System.Windows.Forms.Button()
        Me.ButtonAnnuler = New System.Windows.Forms.Button()
        Me.ButtonImportFFJDALOT = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'ButtonImportFFJDA
        '
        Me.ButtonImportFFJDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonImportFFJDA.ForeColor = System.Drawing.Color.Navy
        Me.ButtonImportFFJDA.Location = New System.Drawing.Point(21, 43)
        Me.ButtonImportFFJDA.Name = "ButtonImportFFJDA"
        Me.ButtonImportFFJDA.Size = New System.Drawing.Size(297, 38)
        Me.ButtonImportFFJDA.TabIndex = 0
        Me.ButtonImportFFJDA.Text = "Import Excel FFJDA"
        Me.ButtonImportFFJDA.UseVisualStyleBackColor = True
        '
        'ButtonAnnuler
        '
        Me.ButtonAnnuler.AutoEllipsis = True
        Me.ButtonAnnuler.Location = New System.Drawing.Point(132, 136)
        Me.ButtonAnnuler.Name = "ButtonAnnuler"
        Me.ButtonAnnuler.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAnnuler.TabIndex = 1
        Me.ButtonAnnuler.Text = "Annuler"
        Me.ButtonAnnuler.UseVisualStyleBackColor = True
        '
        'ButtonImportFFJDALOT
        '
        Me.ButtonImportFFJDALOT.BackColor = System.Drawing.Color.Silver
        Me.ButtonImportFFJDALOT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonImportFFJDALOT.ForeColor = System.Drawing.Color.Green
        Me.ButtonImportFFJDALOT.Location = New System.Drawing.Point(21, 84)
        Me.ButtonImportFFJDALOT.Name = "ButtonImportFFJDALOT"
        Me.ButtonImportFFJDALOT.Size = New System.Drawing.Size(297, 38)
        Me.ButtonImportFFJDALOT.TabIndex = 2
        Me.ButtonImportFFJDALOT.Text = "Batch import FFJDA Excel"
        Me.ButtonImportFFJDALOT.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(99, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(123, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Importation du grade"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FormChoixImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(338, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ButtonImportFFJDALOT)
        Me.Controls.Add(Me.ButtonAnnuler)
        Me.Controls.Add(Me.ButtonImportFFJDA)
        Me.KeyPreview = True
        Me.Name = "FormChoixImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonImportFFJDA As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnuler As System.Windows.Forms.Button
    Friend WithEvents ButtonImportFFJDALOT As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
