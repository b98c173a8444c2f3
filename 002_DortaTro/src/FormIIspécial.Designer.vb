' Plain layout of FormIIspécial: the boxes and labels that its code uses.
Partial Class FormIIspécial
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents LabNom As System.Windows.Forms.Label
    Friend WithEvents LabCalc As System.Windows.Forms.Label
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents LabClasAide As System.Windows.Forms.Label
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents ButRéseau As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormIIspécial))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.Lab1 = New System.Windows.Forms.Label
        Me.LabNom = New System.Windows.Forms.Label
        Me.LabCalc = New System.Windows.Forms.Label
        Me.LabClassement = New System.Windows.Forms.Label
        Me.LabClasAide = New System.Windows.Forms.Label
        Me.PictPrintIcon = New System.Windows.Forms.PictureBox
        Me.ButRéseau = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.TextBox1.Location = New System.Drawing.Point(10, 60)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 16)
        Me.TextBox1.TabIndex = 0
        Me.Controls.Add(Me.TextBox1)
        Me.TextBox7.Location = New System.Drawing.Point(170, 60)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(30, 16)
        Me.TextBox7.TabIndex = 1
        Me.Controls.Add(Me.TextBox7)
        Me.TextBox67.Location = New System.Drawing.Point(345, 60)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(30, 16)
        Me.TextBox67.TabIndex = 2
        Me.Controls.Add(Me.TextBox67)
        Me.TextBox37.Location = New System.Drawing.Point(385, 60)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(40, 16)
        Me.TextBox37.TabIndex = 3
        Me.Controls.Add(Me.TextBox37)
        Me.TextBox73.Location = New System.Drawing.Point(610, 60)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(44, 16)
        Me.TextBox73.TabIndex = 4
        Me.Controls.Add(Me.TextBox73)
        Me.TextBox79.Location = New System.Drawing.Point(664, 60)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(24, 16)
        Me.TextBox79.TabIndex = 5
        Me.Controls.Add(Me.TextBox79)
        Me.TextBox85.Location = New System.Drawing.Point(120, 142)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(200, 16)
        Me.TextBox85.TabIndex = 6
        Me.Controls.Add(Me.TextBox85)
        Me.TextBox2.Location = New System.Drawing.Point(10, 86)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 16)
        Me.TextBox2.TabIndex = 7
        Me.Controls.Add(Me.TextBox2)
        Me.TextBox12.Location = New System.Drawing.Point(170, 86)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(30, 16)
        Me.TextBox12.TabIndex = 8
        Me.Controls.Add(Me.TextBox12)
        Me.TextBox68.Location = New System.Drawing.Point(345, 86)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(30, 16)
        Me.TextBox68.TabIndex = 9
        Me.Controls.Add(Me.TextBox68)
        Me.TextBox42.Location = New System.Drawing.Point(385, 86)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(40, 16)
        Me.TextBox42.TabIndex = 10
        Me.Controls.Add(Me.TextBox42)
        Me.TextBox74.Location = New System.Drawing.Point(610, 86)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(44, 16)
        Me.TextBox74.TabIndex = 11
        Me.Controls.Add(Me.TextBox74)
        Me.TextBox80.Location = New System.Drawing.Point(664, 86)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(24, 16)
        Me.TextBox80.TabIndex = 12
        Me.Controls.Add(Me.TextBox80)
        Me.TextBox86.Location = New System.Drawing.Point(120, 162)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(200, 16)
        Me.TextBox86.TabIndex = 13
        Me.Controls.Add(Me.TextBox86)
        Me.Lab1.Location = New System.Drawing.Point(10, 30)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(30, 18)
        Me.Lab1.TabIndex = 14
        Me.Lab1.Text = "1"
        Me.Lab1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Lab1)
        Me.LabNom.Location = New System.Drawing.Point(10, 8)
        Me.LabNom.Name = "LabNom"
        Me.LabNom.Size = New System.Drawing.Size(150, 18)
        Me.LabNom.TabIndex = 15
        Me.Controls.Add(Me.LabNom)
        Me.LabCalc.Location = New System.Drawing.Point(610, 30)
        Me.LabCalc.Name = "LabCalc"
        Me.LabCalc.Size = New System.Drawing.Size(78, 18)
        Me.LabCalc.TabIndex = 16
        Me.Controls.Add(Me.LabCalc)
        Me.LabClassement.Location = New System.Drawing.Point(10, 120)
        Me.LabClassement.Name = "LabClassement"
        Me.LabClassement.Size = New System.Drawing.Size(200, 18)
        Me.LabClassement.TabIndex = 17
        Me.Controls.Add(Me.LabClassement)
        Me.LabClasAide.Location = New System.Drawing.Point(700, 30)
        Me.LabClasAide.Name = "LabClasAide"
        Me.LabClasAide.Size = New System.Drawing.Size(20, 18)
        Me.LabClasAide.TabIndex = 18
        Me.LabClasAide.Text = "?"
        Me.Controls.Add(Me.LabClasAide)
        Me.PictPrintIcon.Location = New System.Drawing.Point(730, 8)
        Me.PictPrintIcon.Name = "PictPrintIcon"
        Me.PictPrintIcon.Size = New System.Drawing.Size(40, 40)
        Me.PictPrintIcon.TabIndex = 19
        Me.PictPrintIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictPrintIcon.Image = CType(resources.GetObject("PictPrintIcon.Image"), System.Drawing.Image)
        Me.PictPrintIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictPrintIcon)
        Me.ButRéseau.Location = New System.Drawing.Point(700, 60)
        Me.ButRéseau.Name = "ButRéseau"
        Me.ButRéseau.Size = New System.Drawing.Size(80, 24)
        Me.ButRéseau.TabIndex = 20
        Me.ButRéseau.Visible = False
        Me.Controls.Add(Me.ButRéseau)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.KeyPreview = True
        Me.Name = "FormIIspécial"
        Me.Text = "FormIIspécial"
        Me.ResumeLayout(False)
    End Sub
End Class
