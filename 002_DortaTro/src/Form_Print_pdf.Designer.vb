<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Print_pdf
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
        Me.ButtonSortiePDF = New System.Windows.Forms.Button
        Me.ButtonImpDossier = New System.Windows.Forms.Button
        Me.ButtonAnnuler = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ButtonTabInit = New System.Windows.Forms.Button
        Me.LabelTableausTerminés = New System.Windows.Forms.Label
        Me.LabelTableauxInitiaux = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonSortiePDFintit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButtonSortiePDF
        '
        Me.ButtonSortiePDF.Location = New System.Drawing.Point(45, 136)
        Me.ButtonSortiePDF.Name = "ButtonSortiePDF"
        Me.ButtonSortiePDF.Size = New System.Drawing.Size(188, 23)
        Me.ButtonSortiePDF.TabIndex = 5
        Me.ButtonSortiePDF.Text = " PDF"
        Me.ButtonSortiePDF.UseVisualStyleBackColor = True
        '
        'ButtonImpDossier
        '
        Me.ButtonImpDossier.Location = New System.Drawing.Point(45, 107)
        Me.ButtonImpDossier.Name = "ButtonImpDossier"
        Me.ButtonImpDossier.Size = New System.Drawing.Size(188, 23)
        Me.ButtonImpDossier.TabIndex = 4
        Me.ButtonImpDossier.Text = "Impression"
        Me.ButtonImpDossier.UseVisualStyleBackColor = True
        '
        'ButtonAnnuler
        '
        Me.ButtonAnnuler.Location = New System.Drawing.Point(95, 179)
        Me.ButtonAnnuler.Name = "ButtonAnnuler"
        Me.ButtonAnnuler.Size = New System.Drawing.Size(84, 23)
        Me.ButtonAnnuler.TabIndex = 5
        Me.ButtonAnnuler.Text = "Annuler"
        Me.ButtonAnnuler.UseVisualStyleBackColor = True
        '
        'ButtonTabInit
        '
        Me.ButtonTabInit.Location = New System.Drawing.Point(45, 23)
        Me.ButtonTabInit.Name = "ButtonTabInit"
        Me.ButtonTabInit.Size = New System.Drawing.Size(188, 23)
        Me.ButtonTabInit.TabIndex = 5
        Me.ButtonTabInit.Text = "Impression"
        Me.ButtonTabInit.UseVisualStyleBackColor = True
        '
        'LabelTableausTerminés
        '
        Me.LabelTableausTerminés.BackColor = System.Drawing.Color.PowderBlue
        Me.LabelTableausTerminés.ForeColor = System.Drawing.Color.Navy
        Me.LabelTableausTerminés.Location = New System.Drawing.Point(42, 91)
        Me.LabelTableausTerminés.Name = "LabelTableausTerminés"
        Me.LabelTableausTerminés.Size = New System.Drawing.Size(188, 13)
        Me.LabelTableausTerminés.TabIndex = 6
        Me.LabelTableausTerminés.Text = "Tableaux terminés"
        Me.LabelTableausTerminés.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTableauxInitiaux
        '
        Me.LabelTableauxInitiaux.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelTableauxInitiaux.ForeColor = System.Drawing.Color.Navy
        Me.LabelTableauxInitiaux.Location = New System.Drawing.Point(42, 7)
        Me.LabelTableauxInitiaux.Name = "LabelTableauxInitiaux"
        Me.LabelTableauxInitiaux.Size = New System.Drawing.Size(188, 13)
        Me.LabelTableauxInitiaux.TabIndex = 7
        Me.LabelTableauxInitiaux.Text = "Tableaux initiaux après tirage"
        Me.LabelTableauxInitiaux.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.PowderBlue
        Me.Label1.Location = New System.Drawing.Point(-2, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 86)
        Me.Label1.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(-2, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(279, 86)
        Me.Label2.TabIndex = 9
        '
        'ButtonSortiePDFintit
        '
        Me.ButtonSortiePDFintit.Location = New System.Drawing.Point(45, 52)
        Me.ButtonSortiePDFintit.Name = "ButtonSortiePDFintit"
        Me.ButtonSortiePDFintit.Size = New System.Drawing.Size(188, 23)
        Me.ButtonSortiePDFintit.TabIndex = 5
        Me.ButtonSortiePDFintit.Text = " PDF"
        Me.ButtonSortiePDFintit.UseVisualStyleBackColor = True
        '
        'Form_Print_pdf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 223)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelTableauxInitiaux)
        Me.Controls.Add(Me.LabelTableausTerminés)
        Me.Controls.Add(Me.ButtonAnnuler)
        Me.Controls.Add(Me.ButtonTabInit)
        Me.Controls.Add(Me.ButtonSortiePDFintit)
        Me.Controls.Add(Me.ButtonSortiePDF)
        Me.Controls.Add(Me.ButtonImpDossier)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "Form_Print_pdf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSortiePDF As System.Windows.Forms.Button
    Friend WithEvents ButtonImpDossier As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnuler As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ButtonTabInit As System.Windows.Forms.Button
    Friend WithEvents LabelTableausTerminés As System.Windows.Forms.Label
    Friend WithEvents LabelTableauxInitiaux As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonSortiePDFintit As System.Windows.Forms.Button
End Class
