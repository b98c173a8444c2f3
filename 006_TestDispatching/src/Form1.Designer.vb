<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelTitre = New System.Windows.Forms.Label()
        Me.TextBoxTitre = New System.Windows.Forms.TextBox()
        Me.LabelLangue = New System.Windows.Forms.Label()
        Me.ComboBoxLangue = New System.Windows.Forms.ComboBox()
        Me.LabelNbTapis = New System.Windows.Forms.Label()
        Me.ComboBoxNbTapis = New System.Windows.Forms.ComboBox()
        Me.CheckBoxSalle = New System.Windows.Forms.CheckBox()
        Me.LabelCatégories = New System.Windows.Forms.Label()
        Me.TextBoxCatégories = New System.Windows.Forms.TextBox()
        Me.ButtonRépartir = New System.Windows.Forms.Button()
        Me.ButtonAide = New System.Windows.Forms.Button()
        Me.ButtonAPropos = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelTitre
        '
        Me.LabelTitre.Location = New System.Drawing.Point(12, 15)
        Me.LabelTitre.Size = New System.Drawing.Size(200, 20)
        Me.LabelTitre.Text = "Titre de la compétition / Title"
        '
        'TextBoxTitre
        '
        Me.TextBoxTitre.Location = New System.Drawing.Point(215, 12)
        Me.TextBoxTitre.Name = "TextBoxTitre"
        Me.TextBoxTitre.Size = New System.Drawing.Size(290, 20)
        Me.TextBoxTitre.TabIndex = 0
        '
        'LabelLangue
        '
        Me.LabelLangue.Location = New System.Drawing.Point(12, 45)
        Me.LabelLangue.Size = New System.Drawing.Size(200, 20)
        Me.LabelLangue.Text = "Langue / Language"
        '
        'ComboBoxLangue
        '
        Me.ComboBoxLangue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLangue.Items.AddRange(New Object() {"FR", "EN"})
        Me.ComboBoxLangue.Location = New System.Drawing.Point(215, 42)
        Me.ComboBoxLangue.Name = "ComboBoxLangue"
        Me.ComboBoxLangue.Size = New System.Drawing.Size(60, 21)
        Me.ComboBoxLangue.TabIndex = 1
        '
        'LabelNbTapis
        '
        Me.LabelNbTapis.Location = New System.Drawing.Point(12, 75)
        Me.LabelNbTapis.Size = New System.Drawing.Size(200, 20)
        Me.LabelNbTapis.Text = "Nombre de tapis / Mats"
        '
        'ComboBoxNbTapis
        '
        Me.ComboBoxNbTapis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNbTapis.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "8"})
        Me.ComboBoxNbTapis.Location = New System.Drawing.Point(215, 72)
        Me.ComboBoxNbTapis.Name = "ComboBoxNbTapis"
        Me.ComboBoxNbTapis.Size = New System.Drawing.Size(60, 21)
        Me.ComboBoxNbTapis.TabIndex = 2
        '
        'CheckBoxSalle
        '
        Me.CheckBoxSalle.Location = New System.Drawing.Point(290, 72)
        Me.CheckBoxSalle.Name = "CheckBoxSalle"
        Me.CheckBoxSalle.Size = New System.Drawing.Size(215, 21)
        Me.CheckBoxSalle.TabIndex = 3
        Me.CheckBoxSalle.Text = "En salle / Hall layout (4, 5, 6)"
        '
        'LabelCatégories
        '
        Me.LabelCatégories.Location = New System.Drawing.Point(12, 105)
        Me.LabelCatégories.Size = New System.Drawing.Size(493, 20)
        Me.LabelCatégories.Text = "Catégories / Categories :   <nom / name> : <H>h <MM> min."
        '
        'TextBoxCatégories
        '
        Me.TextBoxCatégories.AcceptsReturn = True
        Me.TextBoxCatégories.Location = New System.Drawing.Point(12, 128)
        Me.TextBoxCatégories.Multiline = True
        Me.TextBoxCatégories.Name = "TextBoxCatégories"
        Me.TextBoxCatégories.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxCatégories.Size = New System.Drawing.Size(493, 250)
        Me.TextBoxCatégories.TabIndex = 4
        '
        'ButtonRépartir
        '
        Me.ButtonRépartir.Location = New System.Drawing.Point(12, 390)
        Me.ButtonRépartir.Name = "ButtonRépartir"
        Me.ButtonRépartir.Size = New System.Drawing.Size(160, 26)
        Me.ButtonRépartir.TabIndex = 5
        Me.ButtonRépartir.Text = "Répartir / Dispatch"
        '
        'ButtonAide
        '
        Me.ButtonAide.Location = New System.Drawing.Point(179, 390)
        Me.ButtonAide.Name = "ButtonAide"
        Me.ButtonAide.Size = New System.Drawing.Size(160, 26)
        Me.ButtonAide.TabIndex = 6
        Me.ButtonAide.Text = "Aide / Help"
        '
        'ButtonAPropos
        '
        Me.ButtonAPropos.Location = New System.Drawing.Point(345, 390)
        Me.ButtonAPropos.Name = "ButtonAPropos"
        Me.ButtonAPropos.Size = New System.Drawing.Size(160, 26)
        Me.ButtonAPropos.TabIndex = 7
        Me.ButtonAPropos.Text = "À propos / About"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 428)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelTitre, Me.TextBoxTitre, Me.LabelLangue, Me.ComboBoxLangue, Me.LabelNbTapis, Me.ComboBoxNbTapis, Me.CheckBoxSalle, Me.LabelCatégories, Me.TextBoxCatégories, Me.ButtonRépartir, Me.ButtonAide, Me.ButtonAPropos})
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dispatch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelTitre As System.Windows.Forms.Label
    Friend WithEvents TextBoxTitre As System.Windows.Forms.TextBox
    Friend WithEvents LabelLangue As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLangue As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNbTapis As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNbTapis As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxSalle As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCatégories As System.Windows.Forms.Label
    Friend WithEvents TextBoxCatégories As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRépartir As System.Windows.Forms.Button
    Friend WithEvents ButtonAide As System.Windows.Forms.Button
    Friend WithEvents ButtonAPropos As System.Windows.Forms.Button
End Class
