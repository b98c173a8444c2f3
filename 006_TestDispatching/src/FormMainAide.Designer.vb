<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMainAide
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMainAide))
        Me.RichTextBoxFR = New System.Windows.Forms.RichTextBox
        Me.RichTextBoxEN = New System.Windows.Forms.RichTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'RichTextBoxFR
        '
        Me.RichTextBoxFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxFR.Location = New System.Drawing.Point(18, 18)
        Me.RichTextBoxFR.Name = "RichTextBoxFR"
        Me.RichTextBoxFR.Size = New System.Drawing.Size(732, 462)
        Me.RichTextBoxFR.TabIndex = 0
        Me.RichTextBoxFR.Text = resources.GetString("RichTextBoxFR.Text")
        '
        'RichTextBoxEN
        '
        Me.RichTextBoxEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxEN.Location = New System.Drawing.Point(18, 19)
        Me.RichTextBoxEN.Name = "RichTextBoxEN"
        Me.RichTextBoxEN.Size = New System.Drawing.Size(732, 462)
        Me.RichTextBoxEN.TabIndex = 1
        Me.RichTextBoxEN.Text = resources.GetString("RichTextBoxEN.Text")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(347, 496)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormMainAide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 527)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBoxEN)
        Me.Controls.Add(Me.RichTextBoxFR)
        Me.Name = "FormMainAide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormMainAide"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBoxFR As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxEN As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
