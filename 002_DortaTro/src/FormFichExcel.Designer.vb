Partial Class FormFichExcel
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

    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ButtOK As System.Windows.Forms.Button
    Friend WithEvents ButtCancel As System.Windows.Forms.Button
    Friend WithEvents ButtAide As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ButtOK = New System.Windows.Forms.Button
        Me.ButtCancel = New System.Windows.Forms.Button
        Me.ButtAide = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(24, 18)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(152, 238)
        Me.ListBox1.TabIndex = 0
        '
        'ButtOK
        '
        Me.ButtOK.BackColor = System.Drawing.Color.Pink
        Me.ButtOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtOK.Location = New System.Drawing.Point(24, 272)
        Me.ButtOK.Name = "ButtOK"
        Me.ButtOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtOK.TabIndex = 1
        Me.ButtOK.Text = "OK"
        Me.ButtOK.UseVisualStyleBackColor = False
        '
        'ButtCancel
        '
        Me.ButtCancel.BackColor = System.Drawing.Color.Gainsboro
        Me.ButtCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtCancel.Location = New System.Drawing.Point(104, 272)
        Me.ButtCancel.Name = "ButtCancel"
        Me.ButtCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtCancel.TabIndex = 2
        Me.ButtCancel.Text = "Cancel"
        Me.ButtCancel.UseVisualStyleBackColor = False
        '
        'ButtAide
        '
        Me.ButtAide.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtAide.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtAide.Location = New System.Drawing.Point(64, 304)
        Me.ButtAide.Name = "ButtAide"
        Me.ButtAide.Size = New System.Drawing.Size(75, 23)
        Me.ButtAide.TabIndex = 3
        Me.ButtAide.Text = "Aide"
        Me.ButtAide.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(11, 336)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(176, 8)
        Me.ProgressBar1.TabIndex = 4
        '
        'FormFichExcel
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(200, 366)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtAide)
        Me.Controls.Add(Me.ButtCancel)
        Me.Controls.Add(Me.ButtOK)
        Me.Controls.Add(Me.ListBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormFichExcel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Excel"
        Me.ResumeLayout(False)

    End Sub

End Class
