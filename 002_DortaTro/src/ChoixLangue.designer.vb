<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoixLangue
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioFrançais As System.Windows.Forms.RadioButton
    Friend WithEvents RadioEnglish As System.Windows.Forms.RadioButton
    Friend WithEvents RadioAutreLang As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne pas la modifier à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.RadioEnglish = New System.Windows.Forms.RadioButton
        Me.RadioFrançais = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioAutreLang = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(19, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 46)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Exemplaire de test de DortaTro version 1.01"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(110, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "OK"
        '
        'RadioEnglish
        '
        Me.RadioEnglish.Location = New System.Drawing.Point(90, 13)
        Me.RadioEnglish.Name = "RadioEnglish"
        Me.RadioEnglish.Size = New System.Drawing.Size(135, 24)
        Me.RadioEnglish.TabIndex = 5
        Me.RadioEnglish.Text = "English"
        '
        'RadioFrançais
        '
        Me.RadioFrançais.Checked = True
        Me.RadioFrançais.Location = New System.Drawing.Point(90, 38)
        Me.RadioFrançais.Name = "RadioFrançais"
        Me.RadioFrançais.Size = New System.Drawing.Size(135, 24)
        Me.RadioFrançais.TabIndex = 4
        Me.RadioFrançais.TabStop = True
        Me.RadioFrançais.Text = "French"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 58)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Exemplaire de test de"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioAutreLang
        '
        Me.RadioAutreLang.Location = New System.Drawing.Point(90, 68)
        Me.RadioAutreLang.Name = "RadioAutreLang"
        Me.RadioAutreLang.Size = New System.Drawing.Size(135, 24)
        Me.RadioAutreLang.TabIndex = 9
        Me.RadioAutreLang.Text = "Other"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(56, 139)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(182, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Load another language"
        '
        'ChoixLangue
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.RadioAutreLang)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioEnglish)
        Me.Controls.Add(Me.RadioFrançais)
        Me.KeyPreview = True
        Me.Name = "ChoixLangue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DortaTro"
        Me.ResumeLayout(False)

    End Sub

End Class
