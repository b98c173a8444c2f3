Partial Public Class FORMtest
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextNomBlanc As System.Windows.Forms.TextBox
    Friend WithEvents TextTotalNomBlanc As System.Windows.Forms.TextBox
    Friend WithEvents TextTotalNomRouge As System.Windows.Forms.TextBox
    Friend WithEvents TextNomRouge As System.Windows.Forms.TextBox
    Friend WithEvents ButtFermer As System.Windows.Forms.Button
    Friend WithEvents ButtStop As System.Windows.Forms.Button
    Friend WithEvents TextPerdant As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelVainqueur As System.Windows.Forms.Label
    Friend WithEvents TextVainqueur As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelNoMatch As System.Windows.Forms.Label
    Protected WithEvents ButAuto As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TextTotalNomBlanc = New System.Windows.Forms.TextBox
        Me.TextTotalNomRouge = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextNomBlanc = New System.Windows.Forms.TextBox
        Me.TextNomRouge = New System.Windows.Forms.TextBox
        Me.ButtFermer = New System.Windows.Forms.Button
        Me.ButtStop = New System.Windows.Forms.Button
        Me.TextPerdant = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelVainqueur = New System.Windows.Forms.Label
        Me.TextVainqueur = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelNoMatch = New System.Windows.Forms.Label
        Me.ButAuto = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextTotalNomBlanc
        '
        Me.TextTotalNomBlanc.AutoSize = False
        Me.TextTotalNomBlanc.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTotalNomBlanc.Location = New System.Drawing.Point(13, 40)
        Me.TextTotalNomBlanc.Name = "TextTotalNomBlanc"
        Me.TextTotalNomBlanc.Size = New System.Drawing.Size(208, 72)
        Me.TextTotalNomBlanc.TabIndex = 0
        Me.TextTotalNomBlanc.Text = "0"
        Me.TextTotalNomBlanc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextTotalNomRouge
        '
        Me.TextTotalNomRouge.AutoSize = False
        Me.TextTotalNomRouge.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTotalNomRouge.ForeColor = System.Drawing.Color.Red
        Me.TextTotalNomRouge.Location = New System.Drawing.Point(240, 40)
        Me.TextTotalNomRouge.Name = "TextTotalNomRouge"
        Me.TextTotalNomRouge.Size = New System.Drawing.Size(205, 72)
        Me.TextTotalNomRouge.TabIndex = 1
        Me.TextTotalNomRouge.Text = "0"
        Me.TextTotalNomRouge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(15, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 72)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Pink
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(240, 128)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 72)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Button2"
        '
        'TextNomBlanc
        '
        Me.TextNomBlanc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNomBlanc.Location = New System.Drawing.Point(18, 8)
        Me.TextNomBlanc.Name = "TextNomBlanc"
        Me.TextNomBlanc.Size = New System.Drawing.Size(200, 20)
        Me.TextNomBlanc.TabIndex = 39
        Me.TextNomBlanc.Text = "TextBox3"
        '
        'TextNomRouge
        '
        Me.TextNomRouge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNomRouge.ForeColor = System.Drawing.Color.Red
        Me.TextNomRouge.Location = New System.Drawing.Point(243, 8)
        Me.TextNomRouge.Name = "TextNomRouge"
        Me.TextNomRouge.Size = New System.Drawing.Size(200, 20)
        Me.TextNomRouge.TabIndex = 40
        Me.TextNomRouge.Text = "TextBox4"
        '
        'ButtFermer
        '
        Me.ButtFermer.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtFermer.Location = New System.Drawing.Point(16, 208)
        Me.ButtFermer.Name = "ButtFermer"
        Me.ButtFermer.Size = New System.Drawing.Size(432, 56)
        Me.ButtFermer.TabIndex = 45
        Me.ButtFermer.Text = "FERMER"
        '
        'ButtStop
        '
        Me.ButtStop.Location = New System.Drawing.Point(312, 320)
        Me.ButtStop.Name = "ButtStop"
        Me.ButtStop.TabIndex = 53
        Me.ButtStop.Text = "STOP"
        '
        'TextPerdant
        '
        Me.TextPerdant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextPerdant.Location = New System.Drawing.Point(80, 352)
        Me.TextPerdant.Name = "TextPerdant"
        Me.TextPerdant.Size = New System.Drawing.Size(312, 20)
        Me.TextPerdant.TabIndex = 52
        Me.TextPerdant.Text = "TextBox2"
        Me.TextPerdant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(200, 328)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Perdant"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVainqueur
        '
        Me.LabelVainqueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVainqueur.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelVainqueur.Location = New System.Drawing.Point(200, 272)
        Me.LabelVainqueur.Name = "LabelVainqueur"
        Me.LabelVainqueur.Size = New System.Drawing.Size(72, 16)
        Me.LabelVainqueur.TabIndex = 50
        Me.LabelVainqueur.Text = "Vainqueur"
        Me.LabelVainqueur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextVainqueur
        '
        Me.TextVainqueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVainqueur.Location = New System.Drawing.Point(80, 296)
        Me.TextVainqueur.Name = "TextVainqueur"
        Me.TextVainqueur.Size = New System.Drawing.Size(312, 20)
        Me.TextVainqueur.TabIndex = 49
        Me.TextVainqueur.Text = "TextBox2"
        Me.TextVainqueur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Match n°"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNoMatch
        '
        Me.LabelNoMatch.BackColor = System.Drawing.Color.Yellow
        Me.LabelNoMatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNoMatch.CausesValidation = False
        Me.LabelNoMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNoMatch.ForeColor = System.Drawing.Color.Navy
        Me.LabelNoMatch.Location = New System.Drawing.Point(112, 320)
        Me.LabelNoMatch.Name = "LabelNoMatch"
        Me.LabelNoMatch.Size = New System.Drawing.Size(20, 18)
        Me.LabelNoMatch.TabIndex = 47
        Me.LabelNoMatch.Text = "1"
        Me.LabelNoMatch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButAuto
        '
        Me.ButAuto.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ButAuto.Location = New System.Drawing.Point(16, 376)
        Me.ButAuto.Name = "ButAuto"
        Me.ButAuto.Size = New System.Drawing.Size(432, 56)
        Me.ButAuto.TabIndex = 54
        Me.ButAuto.Text = "AUTO"
        '
        'FORMtest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(464, 438)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButAuto, Me.ButtStop, Me.TextPerdant, Me.Label3, Me.LabelVainqueur, Me.TextVainqueur, Me.Label2, Me.LabelNoMatch, Me.ButtFermer, Me.TextNomRouge, Me.TextNomBlanc, Me.Button2, Me.Button1, Me.TextTotalNomRouge, Me.TextTotalNomBlanc})
        Me.Name = "FORMtest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORMtest"
        Me.ResumeLayout(False)

    End Sub

End Class
