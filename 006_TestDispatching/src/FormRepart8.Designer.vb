<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRepart8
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
        Me.ListeTapis1 = New System.Windows.Forms.ListBox
        Me.ListeTapis2 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonRéinit = New System.Windows.Forms.Button
        Me.ButtonRet = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ListeTapis4 = New System.Windows.Forms.ListBox
        Me.ListeTapis3 = New System.Windows.Forms.ListBox
        Me.ListeTapis5 = New System.Windows.Forms.ListBox
        Me.ListeTapis6 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ListeTapis7 = New System.Windows.Forms.ListBox
        Me.ListeTapis8 = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ListeTapis1
        '
        Me.ListeTapis1.AllowDrop = True
        Me.ListeTapis1.BackColor = System.Drawing.Color.White
        Me.ListeTapis1.FormattingEnabled = True
        Me.ListeTapis1.Location = New System.Drawing.Point(22, 41)
        Me.ListeTapis1.Name = "ListeTapis1"
        Me.ListeTapis1.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis1.TabIndex = 0
        '
        'ListeTapis2
        '
        Me.ListeTapis2.AllowDrop = True
        Me.ListeTapis2.FormattingEnabled = True
        Me.ListeTapis2.Location = New System.Drawing.Point(247, 41)
        Me.ListeTapis2.Name = "ListeTapis2"
        Me.ListeTapis2.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(21, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 21)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Tapis 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(247, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 21)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tapis 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOK
        '
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.Location = New System.Drawing.Point(245, 433)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(116, 24)
        Me.ButtonOK.TabIndex = 4
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonRéinit
        '
        Me.ButtonRéinit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRéinit.Location = New System.Drawing.Point(402, 433)
        Me.ButtonRéinit.Name = "ButtonRéinit"
        Me.ButtonRéinit.Size = New System.Drawing.Size(116, 24)
        Me.ButtonRéinit.TabIndex = 5
        Me.ButtonRéinit.Text = "Réinitialiser"
        Me.ButtonRéinit.UseVisualStyleBackColor = True
        '
        'ButtonRet
        '
        Me.ButtonRet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRet.Location = New System.Drawing.Point(559, 433)
        Me.ButtonRet.Name = "ButtonRet"
        Me.ButtonRet.Size = New System.Drawing.Size(116, 24)
        Me.ButtonRet.TabIndex = 5
        Me.ButtonRet.Text = "Retour"
        Me.ButtonRet.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(697, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(204, 21)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Tapis 4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(471, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(204, 21)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Tapis 3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListeTapis4
        '
        Me.ListeTapis4.AllowDrop = True
        Me.ListeTapis4.FormattingEnabled = True
        Me.ListeTapis4.Location = New System.Drawing.Point(697, 41)
        Me.ListeTapis4.Name = "ListeTapis4"
        Me.ListeTapis4.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis4.TabIndex = 7
        '
        'ListeTapis3
        '
        Me.ListeTapis3.AllowDrop = True
        Me.ListeTapis3.BackColor = System.Drawing.Color.White
        Me.ListeTapis3.FormattingEnabled = True
        Me.ListeTapis3.Location = New System.Drawing.Point(472, 41)
        Me.ListeTapis3.Name = "ListeTapis3"
        Me.ListeTapis3.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis3.TabIndex = 6
        '
        'ListeTapis5
        '
        Me.ListeTapis5.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ListeTapis5.AllowDrop = True
        Me.ListeTapis5.BackColor = System.Drawing.Color.White
        Me.ListeTapis5.FormattingEnabled = True
        Me.ListeTapis5.Location = New System.Drawing.Point(22, 247)
        Me.ListeTapis5.Name = "ListeTapis5"
        Me.ListeTapis5.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis5.TabIndex = 0
        '
        'ListeTapis6
        '
        Me.ListeTapis6.AllowDrop = True
        Me.ListeTapis6.FormattingEnabled = True
        Me.ListeTapis6.Location = New System.Drawing.Point(247, 247)
        Me.ListeTapis6.Name = "ListeTapis6"
        Me.ListeTapis6.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis6.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(21, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(204, 21)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Tapis 5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(247, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(204, 21)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Tapis 6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListeTapis7
        '
        Me.ListeTapis7.AllowDrop = True
        Me.ListeTapis7.BackColor = System.Drawing.Color.White
        Me.ListeTapis7.FormattingEnabled = True
        Me.ListeTapis7.Location = New System.Drawing.Point(472, 247)
        Me.ListeTapis7.Name = "ListeTapis7"
        Me.ListeTapis7.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis7.TabIndex = 6
        '
        'ListeTapis8
        '
        Me.ListeTapis8.AllowDrop = True
        Me.ListeTapis8.FormattingEnabled = True
        Me.ListeTapis8.Location = New System.Drawing.Point(697, 247)
        Me.ListeTapis8.Name = "ListeTapis8"
        Me.ListeTapis8.Size = New System.Drawing.Size(203, 160)
        Me.ListeTapis8.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(471, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(204, 21)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Tapis 7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(697, 222)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(204, 21)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Tapis 8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonHelp.Location = New System.Drawing.Point(441, 461)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(38, 23)
        Me.ButtonHelp.TabIndex = 10
        Me.ButtonHelp.Text = "Help"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'FormRepart8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 486)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListeTapis8)
        Me.Controls.Add(Me.ListeTapis4)
        Me.Controls.Add(Me.ListeTapis7)
        Me.Controls.Add(Me.ListeTapis3)
        Me.Controls.Add(Me.ButtonRet)
        Me.Controls.Add(Me.ButtonRéinit)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListeTapis6)
        Me.Controls.Add(Me.ListeTapis2)
        Me.Controls.Add(Me.ListeTapis5)
        Me.Controls.Add(Me.ListeTapis1)
        Me.Name = "FormRepart8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListeTapis1 As System.Windows.Forms.ListBox
    Friend WithEvents ListeTapis2 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonRéinit As System.Windows.Forms.Button
    Friend WithEvents ButtonRet As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListeTapis4 As System.Windows.Forms.ListBox
    Friend WithEvents ListeTapis3 As System.Windows.Forms.ListBox
    Friend WithEvents ListeTapis5 As System.Windows.Forms.ListBox
    Friend WithEvents ListeTapis6 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ListeTapis7 As System.Windows.Forms.ListBox
    Friend WithEvents ListeTapis8 As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
End Class
