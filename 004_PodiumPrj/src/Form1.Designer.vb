<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButtonImpDossier = New System.Windows.Forms.Button()
        Me.ButtonSortiePDF = New System.Windows.Forms.Button()
        Me.ButtonStats = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 224)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 61)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "All ranks Listing"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = My.Resources.Resources.podium2
        Me.Button1.Location = New System.Drawing.Point(10, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 53)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Click here"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 87)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Fastest Full Ippon"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ButtonImpDossier
        '
        Me.ButtonImpDossier.Location = New System.Drawing.Point(10, 128)
        Me.ButtonImpDossier.Name = "ButtonImpDossier"
        Me.ButtonImpDossier.Size = New System.Drawing.Size(155, 23)
        Me.ButtonImpDossier.TabIndex = 3
        Me.ButtonImpDossier.Text = "Impression dossier"
        Me.ButtonImpDossier.UseVisualStyleBackColor = True
        '
        'ButtonSortiePDF
        '
        Me.ButtonSortiePDF.Location = New System.Drawing.Point(10, 157)
        Me.ButtonSortiePDF.Name = "ButtonSortiePDF"
        Me.ButtonSortiePDF.Size = New System.Drawing.Size(155, 23)
        Me.ButtonSortiePDF.TabIndex = 3
        Me.ButtonSortiePDF.Text = "Sorties PDF"
        Me.ButtonSortiePDF.UseVisualStyleBackColor = True
        '
        'ButtonStats
        '
        Me.ButtonStats.Location = New System.Drawing.Point(10, 186)
        Me.ButtonStats.Name = "ButtonStats"
        Me.ButtonStats.Size = New System.Drawing.Size(155, 23)
        Me.ButtonStats.TabIndex = 3
        Me.ButtonStats.Text = "Stats"
        Me.ButtonStats.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(174, 255)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonStats)
        Me.Controls.Add(Me.ButtonSortiePDF)
        Me.Controls.Add(Me.ButtonImpDossier)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Podiums 1.4.0"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ButtonImpDossier As System.Windows.Forms.Button
    Friend WithEvents ButtonSortiePDF As System.Windows.Forms.Button
    Friend WithEvents ButtonStats As System.Windows.Forms.Button

End Class
