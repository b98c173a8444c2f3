<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuFichier = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuNouveau = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOuvrir = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuFermer = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEnregistrer = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSafe = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuQuitter = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEdition = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSupprimer = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuAnnuler = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuTri = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuRefaire = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuVoir = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSauve = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuRemet = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptJudo = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptFight = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptNewaza = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptDuo = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptTeam = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLangue = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuApropos = New System.Windows.Forms.ToolStripMenuItem
        Me.LabTitre = New System.Windows.Forms.Label
        Me.LabCat = New System.Windows.Forms.Label
        Me.LabType = New System.Windows.Forms.Label
        Me.LabAide = New System.Windows.Forms.Label
        Me.ListBoxNoms = New System.Windows.Forms.ListBox
        Me.TextBoxNom = New System.Windows.Forms.TextBox
        Me.ButtonAjout = New System.Windows.Forms.Button
        Me.GroupTirage = New System.Windows.Forms.GroupBox
        Me.RadioRépartition = New System.Windows.Forms.RadioButton
        Me.RadioAléatoire = New System.Windows.Forms.RadioButton
        Me.RadioInchangé = New System.Windows.Forms.RadioButton
        Me.ButtonTirage = New System.Windows.Forms.Button
        Me.ButtonTableau = New System.Windows.Forms.Button
        Me.Picture_Team = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.GroupTirage.SuspendLayout()
        CType(Me.Picture_Team, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFichier, Me.MenuEdition, Me.MenuTypes, Me.MenuOptions})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuFichier.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNouveau, Me.MenuOuvrir, Me.MenuFermer, Me.MenuEnregistrer, Me.MenuSafe, Me.MenuQuitter})
        Me.MenuFichier.Name = "MenuFichier"
        Me.MenuNouveau.Name = "MenuNouveau"
        Me.MenuNouveau.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N
        Me.MenuOuvrir.Name = "MenuOuvrir"
        Me.MenuOuvrir.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O
        Me.MenuFermer.Name = "MenuFermer"
        Me.MenuEnregistrer.Name = "MenuEnregistrer"
        Me.MenuEnregistrer.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S
        Me.MenuSafe.Name = "MenuSafe"
        Me.MenuQuitter.Name = "MenuQuitter"
        Me.MenuEdition.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSupprimer, Me.MenuAnnuler, Me.MenuRefaire, Me.MenuTri, Me.MenuVoir, Me.MenuSauve, Me.MenuRemet})
        Me.MenuEdition.Name = "MenuEdition"
        Me.MenuSupprimer.Name = "MenuSupprimer"
        Me.MenuAnnuler.Name = "MenuAnnuler"
        Me.MenuAnnuler.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z
        Me.MenuRefaire.Name = "MenuRefaire"
        Me.MenuRefaire.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y
        Me.MenuTri.Name = "MenuTri"
        Me.MenuVoir.Name = "MenuVoir"
        Me.MenuSauve.Name = "MenuSauve"
        Me.MenuRemet.Name = "MenuRemet"
        Me.MenuTypes.Name = "MenuTypes"
        Me.MenuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuOptJudo, Me.MenuOptFight, Me.MenuOptNewaza, Me.MenuOptDuo, Me.MenuOptTeam, Me.MenuLangue, Me.MenuApropos})
        Me.MenuOptions.Name = "MenuOptions"
        Me.MenuOptJudo.Name = "MenuOptJudo"
        Me.MenuOptJudo.Text = "Judo"
        Me.MenuOptFight.Name = "MenuOptFight"
        Me.MenuOptFight.Text = "Fighting"
        Me.MenuOptNewaza.Name = "MenuOptNewaza"
        Me.MenuOptNewaza.Text = "Ne-waza"
        Me.MenuOptDuo.Name = "MenuOptDuo"
        Me.MenuOptDuo.Text = "Duo"
        Me.MenuOptTeam.Name = "MenuOptTeam"
        Me.MenuLangue.Name = "MenuLangue"
        Me.MenuApropos.Name = "MenuApropos"
        '
        'Labels, list and entry
        '
        Me.LabTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabTitre.Location = New System.Drawing.Point(12, 32)
        Me.LabTitre.Name = "LabTitre"
        Me.LabTitre.Size = New System.Drawing.Size(600, 24)
        Me.LabCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabCat.ForeColor = System.Drawing.Color.Navy
        Me.LabCat.Location = New System.Drawing.Point(12, 58)
        Me.LabCat.Name = "LabCat"
        Me.LabCat.Size = New System.Drawing.Size(600, 22)
        Me.LabType.Location = New System.Drawing.Point(12, 82)
        Me.LabType.Name = "LabType"
        Me.LabType.Size = New System.Drawing.Size(600, 20)
        Me.TextBoxNom.Location = New System.Drawing.Point(12, 106)
        Me.TextBoxNom.Name = "TextBoxNom"
        Me.TextBoxNom.Size = New System.Drawing.Size(420, 20)
        Me.ButtonAjout.Location = New System.Drawing.Point(440, 104)
        Me.ButtonAjout.Name = "ButtonAjout"
        Me.ButtonAjout.Size = New System.Drawing.Size(90, 24)
        Me.LabAide.Location = New System.Drawing.Point(12, 130)
        Me.LabAide.Name = "LabAide"
        Me.LabAide.Size = New System.Drawing.Size(520, 32)
        Me.ListBoxNoms.Location = New System.Drawing.Point(12, 166)
        Me.ListBoxNoms.Name = "ListBoxNoms"
        Me.ListBoxNoms.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBoxNoms.Size = New System.Drawing.Size(518, 420)
        '
        'GroupTirage
        '
        Me.GroupTirage.Controls.Add(Me.RadioRépartition)
        Me.GroupTirage.Controls.Add(Me.RadioAléatoire)
        Me.GroupTirage.Controls.Add(Me.RadioInchangé)
        Me.GroupTirage.Location = New System.Drawing.Point(545, 166)
        Me.GroupTirage.Name = "GroupTirage"
        Me.GroupTirage.Size = New System.Drawing.Size(200, 100)
        Me.RadioRépartition.Checked = True
        Me.RadioRépartition.Location = New System.Drawing.Point(10, 20)
        Me.RadioRépartition.Name = "RadioRépartition"
        Me.RadioRépartition.Size = New System.Drawing.Size(180, 22)
        Me.RadioAléatoire.Location = New System.Drawing.Point(10, 44)
        Me.RadioAléatoire.Name = "RadioAléatoire"
        Me.RadioAléatoire.Size = New System.Drawing.Size(180, 22)
        Me.RadioInchangé.Location = New System.Drawing.Point(10, 68)
        Me.RadioInchangé.Name = "RadioInchangé"
        Me.RadioInchangé.Size = New System.Drawing.Size(180, 22)
        Me.ButtonTirage.Location = New System.Drawing.Point(545, 274)
        Me.ButtonTirage.Name = "ButtonTirage"
        Me.ButtonTirage.Size = New System.Drawing.Size(200, 30)
        Me.ButtonTableau.Location = New System.Drawing.Point(545, 312)
        Me.ButtonTableau.Name = "ButtonTableau"
        Me.ButtonTableau.Size = New System.Drawing.Size(200, 30)
        '
        'Picture_Team
        '
        Me.Picture_Team.Image = Global.DortaTro.My.Resources.Resources.judoka3
        Me.Picture_Team.Location = New System.Drawing.Point(697, 32)
        Me.Picture_Team.Name = "Picture_Team"
        Me.Picture_Team.Size = New System.Drawing.Size(48, 29)
        Me.Picture_Team.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Team.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 600)
        Me.Controls.Add(Me.Picture_Team)
        Me.Controls.Add(Me.ButtonTableau)
        Me.Controls.Add(Me.ButtonTirage)
        Me.Controls.Add(Me.GroupTirage)
        Me.Controls.Add(Me.ListBoxNoms)
        Me.Controls.Add(Me.LabAide)
        Me.Controls.Add(Me.ButtonAjout)
        Me.Controls.Add(Me.TextBoxNom)
        Me.Controls.Add(Me.LabType)
        Me.Controls.Add(Me.LabCat)
        Me.Controls.Add(Me.LabTitre)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DortaTro"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupTirage.ResumeLayout(False)
        CType(Me.Picture_Team, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuFichier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNouveau As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOuvrir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFermer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEnregistrer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSafe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuQuitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEdition As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAnnuler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRefaire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVoir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSauve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRemet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptJudo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptFight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptNewaza As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptDuo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptTeam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLangue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuApropos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabTitre As System.Windows.Forms.Label
    Friend WithEvents LabCat As System.Windows.Forms.Label
    Friend WithEvents LabType As System.Windows.Forms.Label
    Friend WithEvents LabAide As System.Windows.Forms.Label
    Friend WithEvents ListBoxNoms As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxNom As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAjout As System.Windows.Forms.Button
    Friend WithEvents GroupTirage As System.Windows.Forms.GroupBox
    Friend WithEvents RadioRépartition As System.Windows.Forms.RadioButton
    Friend WithEvents RadioAléatoire As System.Windows.Forms.RadioButton
    Friend WithEvents RadioInchangé As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonTirage As System.Windows.Forms.Button
    Friend WithEvents ButtonTableau As System.Windows.Forms.Button
    Friend WithEvents Picture_Team As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
