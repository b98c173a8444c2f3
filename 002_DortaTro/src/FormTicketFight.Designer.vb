<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTicketFight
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelTitre = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.LabelCatégorie = New System.Windows.Forms.Label
        Me.LabelHeure = New System.Windows.Forms.Label
        Me.LabelDate = New System.Windows.Forms.Label
        Me.LabelTpsCombat = New System.Windows.Forms.Label
        Me.LabelNomR = New System.Windows.Forms.Label
        Me.LabelNomB = New System.Windows.Forms.Label
        Me.LabelResult = New System.Windows.Forms.Label
        Me.LabelDurée = New System.Windows.Forms.Label
        Me.PicturePaysBlanc = New System.Windows.Forms.PictureBox
        Me.PicturePaysRouge = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Salmon
        Me.PictureBox1.Location = New System.Drawing.Point(35, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(800, 200)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LabelTitre
        '
        Me.LabelTitre.AutoSize = True
        Me.LabelTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitre.Location = New System.Drawing.Point(36, 20)
        Me.LabelTitre.Name = "LabelTitre"
        Me.LabelTitre.Size = New System.Drawing.Size(84, 31)
        Me.LabelTitre.TabIndex = 2
        Me.LabelTitre.Text = "Open"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(99, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Temps :"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(256, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Haut. :"
        Me.Label3.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(150, 174)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "180"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(307, 174)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "200"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2.Visible = False
        '
        'LabelCatégorie
        '
        Me.LabelCatégorie.AutoSize = True
        Me.LabelCatégorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCatégorie.Location = New System.Drawing.Point(36, 271)
        Me.LabelCatégorie.Name = "LabelCatégorie"
        Me.LabelCatégorie.Size = New System.Drawing.Size(141, 31)
        Me.LabelCatégorie.TabIndex = 2
        Me.LabelCatégorie.Text = "Catégorie"
        '
        'LabelHeure
        '
        Me.LabelHeure.AutoSize = True
        Me.LabelHeure.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHeure.Location = New System.Drawing.Point(371, 25)
        Me.LabelHeure.Name = "LabelHeure"
        Me.LabelHeure.Size = New System.Drawing.Size(76, 26)
        Me.LabelHeure.TabIndex = 2
        Me.LabelHeure.Text = "Heure"
        '
        'LabelDate
        '
        Me.LabelDate.AutoSize = True
        Me.LabelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(437, 25)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(62, 26)
        Me.LabelDate.TabIndex = 2
        Me.LabelDate.Text = "Date"
        '
        'LabelTpsCombat
        '
        Me.LabelTpsCombat.AutoSize = True
        Me.LabelTpsCombat.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTpsCombat.Location = New System.Drawing.Point(702, 25)
        Me.LabelTpsCombat.Name = "LabelTpsCombat"
        Me.LabelTpsCombat.Size = New System.Drawing.Size(133, 26)
        Me.LabelTpsCombat.TabIndex = 2
        Me.LabelTpsCombat.Text = "TpsCombat"
        '
        'LabelNomR
        '
        Me.LabelNomR.AutoSize = True
        Me.LabelNomR.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.LabelNomR.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomR.ForeColor = System.Drawing.Color.Red
        Me.LabelNomR.Location = New System.Drawing.Point(116, 333)
        Me.LabelNomR.Name = "LabelNomR"
        Me.LabelNomR.Size = New System.Drawing.Size(95, 31)
        Me.LabelNomR.TabIndex = 2
        Me.LabelNomR.Text = "NomR"
        '
        'LabelNomB
        '
        Me.LabelNomB.AutoSize = True
        Me.LabelNomB.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.LabelNomB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomB.ForeColor = System.Drawing.Color.Navy
        Me.LabelNomB.Location = New System.Drawing.Point(116, 384)
        Me.LabelNomB.Name = "LabelNomB"
        Me.LabelNomB.Size = New System.Drawing.Size(93, 31)
        Me.LabelNomB.TabIndex = 2
        Me.LabelNomB.Text = "NomB"
        '
        'LabelResult
        '
        Me.LabelResult.AutoSize = True
        Me.LabelResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResult.Location = New System.Drawing.Point(708, 336)
        Me.LabelResult.Name = "LabelResult"
        Me.LabelResult.Size = New System.Drawing.Size(104, 48)
        Me.LabelResult.TabIndex = 2
        Me.LabelResult.Text = "0 / 0"
        '
        'LabelDurée
        '
        Me.LabelDurée.AutoSize = True
        Me.LabelDurée.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDurée.Location = New System.Drawing.Point(711, 277)
        Me.LabelDurée.Name = "LabelDurée"
        Me.LabelDurée.Size = New System.Drawing.Size(76, 26)
        Me.LabelDurée.TabIndex = 2
        Me.LabelDurée.Text = "Durée"
        '
        'PicturePaysBlanc
        '
        Me.PicturePaysBlanc.BackColor = System.Drawing.Color.White
        Me.PicturePaysBlanc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysBlanc.Image = My.Resources.Resources.FRA
        Me.PicturePaysBlanc.Location = New System.Drawing.Point(55, 377)
        Me.PicturePaysBlanc.Name = "PicturePaysBlanc"
        Me.PicturePaysBlanc.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysBlanc.Size = New System.Drawing.Size(55, 41)
        Me.PicturePaysBlanc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysBlanc.TabIndex = 179
        Me.PicturePaysBlanc.TabStop = False
        '
        'PicturePaysRouge
        '
        Me.PicturePaysRouge.BackColor = System.Drawing.Color.White
        Me.PicturePaysRouge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysRouge.Image = My.Resources.Resources.FRA
        Me.PicturePaysRouge.Location = New System.Drawing.Point(55, 326)
        Me.PicturePaysRouge.Name = "PicturePaysRouge"
        Me.PicturePaysRouge.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysRouge.Size = New System.Drawing.Size(55, 41)
        Me.PicturePaysRouge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysRouge.TabIndex = 178
        Me.PicturePaysRouge.TabStop = False
        '
        'FormTicketFight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(871, 448)
        Me.Controls.Add(Me.PicturePaysBlanc)
        Me.Controls.Add(Me.PicturePaysRouge)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelResult)
        Me.Controls.Add(Me.LabelNomB)
        Me.Controls.Add(Me.LabelNomR)
        Me.Controls.Add(Me.LabelDurée)
        Me.Controls.Add(Me.LabelTpsCombat)
        Me.Controls.Add(Me.LabelDate)
        Me.Controls.Add(Me.LabelHeure)
        Me.Controls.Add(Me.LabelCatégorie)
        Me.Controls.Add(Me.LabelTitre)
        Me.Controls.Add(Me.PictureBox1)
        Me.KeyPreview = True
        Me.Name = "FormTicketFight"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ticket fight"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelTitre As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelCatégorie As System.Windows.Forms.Label
    Friend WithEvents LabelHeure As System.Windows.Forms.Label
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents LabelTpsCombat As System.Windows.Forms.Label
    Friend WithEvents LabelNomR As System.Windows.Forms.Label
    Friend WithEvents LabelNomB As System.Windows.Forms.Label
    Friend WithEvents LabelResult As System.Windows.Forms.Label
    Friend WithEvents LabelDurée As System.Windows.Forms.Label
    Friend WithEvents PicturePaysBlanc As System.Windows.Forms.PictureBox
    Friend WithEvents PicturePaysRouge As System.Windows.Forms.PictureBox

End Class
