<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTri8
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
        Me.Labelnb2 = New System.Windows.Forms.Label
        Me.Labelnb3 = New System.Windows.Forms.Label
        Me.Labelnb8 = New System.Windows.Forms.Label
        Me.Labelnb7 = New System.Windows.Forms.Label
        Me.Labelnb6 = New System.Windows.Forms.Label
        Me.Labelnb5 = New System.Windows.Forms.Label
        Me.Labelnb4 = New System.Windows.Forms.Label
        Me.Labelnb1 = New System.Windows.Forms.Label
        Me.LabelA2 = New System.Windows.Forms.Label
        Me.LabelA1 = New System.Windows.Forms.Label
        Me.LabelA = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelB = New System.Windows.Forms.Label
        Me.LabelA4 = New System.Windows.Forms.Label
        Me.LabelA3 = New System.Windows.Forms.Label
        Me.ButtFermer = New System.Windows.Forms.Button
        Me.ButtonPrec = New System.Windows.Forms.Button
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Labelnb2
        '
        Me.Labelnb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb2.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb2.Location = New System.Drawing.Point(17, 169)
        Me.Labelnb2.Name = "Labelnb2"
        Me.Labelnb2.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb2.TabIndex = 544
        Me.Labelnb2.Text = "2"
        Me.Labelnb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelnb3
        '
        Me.Labelnb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb3.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb3.Location = New System.Drawing.Point(17, 210)
        Me.Labelnb3.Name = "Labelnb3"
        Me.Labelnb3.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb3.TabIndex = 539
        Me.Labelnb3.Text = "3"
        Me.Labelnb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelnb8
        '
        Me.Labelnb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb8.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb8.Location = New System.Drawing.Point(17, 391)
        Me.Labelnb8.Name = "Labelnb8"
        Me.Labelnb8.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb8.TabIndex = 537
        Me.Labelnb8.Text = "8"
        Me.Labelnb8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelnb7
        '
        Me.Labelnb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb7.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb7.Location = New System.Drawing.Point(17, 360)
        Me.Labelnb7.Name = "Labelnb7"
        Me.Labelnb7.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb7.TabIndex = 538
        Me.Labelnb7.Text = "7"
        Me.Labelnb7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelnb6
        '
        Me.Labelnb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb6.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb6.Location = New System.Drawing.Point(17, 319)
        Me.Labelnb6.Name = "Labelnb6"
        Me.Labelnb6.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb6.TabIndex = 543
        Me.Labelnb6.Text = "6"
        Me.Labelnb6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelnb5
        '
        Me.Labelnb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb5.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb5.Location = New System.Drawing.Point(17, 290)
        Me.Labelnb5.Name = "Labelnb5"
        Me.Labelnb5.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb5.TabIndex = 542
        Me.Labelnb5.Text = "5"
        Me.Labelnb5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelnb4
        '
        Me.Labelnb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb4.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb4.Location = New System.Drawing.Point(17, 245)
        Me.Labelnb4.Name = "Labelnb4"
        Me.Labelnb4.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb4.TabIndex = 540
        Me.Labelnb4.Text = "4"
        Me.Labelnb4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelnb1
        '
        Me.Labelnb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnb1.ForeColor = System.Drawing.Color.Navy
        Me.Labelnb1.Location = New System.Drawing.Point(17, 136)
        Me.Labelnb1.Name = "Labelnb1"
        Me.Labelnb1.Size = New System.Drawing.Size(30, 20)
        Me.Labelnb1.TabIndex = 541
        Me.Labelnb1.Text = "1"
        Me.Labelnb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelA2
        '
        Me.LabelA2.BackColor = System.Drawing.Color.Silver
        Me.LabelA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA2.Location = New System.Drawing.Point(677, 207)
        Me.LabelA2.Name = "LabelA2"
        Me.LabelA2.Size = New System.Drawing.Size(23, 61)
        Me.LabelA2.TabIndex = 536
        Me.LabelA2.Text = "A2"
        Me.LabelA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA1
        '
        Me.LabelA1.BackColor = System.Drawing.Color.Silver
        Me.LabelA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA1.Location = New System.Drawing.Point(677, 136)
        Me.LabelA1.Name = "LabelA1"
        Me.LabelA1.Size = New System.Drawing.Size(23, 61)
        Me.LabelA1.TabIndex = 535
        Me.LabelA1.Text = "A1"
        Me.LabelA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA
        '
        Me.LabelA.BackColor = System.Drawing.Color.Silver
        Me.LabelA.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA.Location = New System.Drawing.Point(706, 133)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(23, 135)
        Me.LabelA.TabIndex = 534
        Me.LabelA.Text = "A"
        Me.LabelA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(88, 387)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox8.Size = New System.Drawing.Size(583, 29)
        Me.TextBox8.TabIndex = 525
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(88, 355)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.Size = New System.Drawing.Size(583, 29)
        Me.TextBox7.TabIndex = 524
        Me.TextBox7.Text = "TextBox7"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(88, 313)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(583, 29)
        Me.TextBox6.TabIndex = 523
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(88, 281)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(583, 29)
        Me.TextBox5.TabIndex = 522
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(88, 239)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(583, 29)
        Me.TextBox4.TabIndex = 521
        Me.TextBox4.Text = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(88, 207)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(583, 29)
        Me.TextBox3.TabIndex = 520
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(88, 165)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(583, 29)
        Me.TextBox2.TabIndex = 519
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(88, 133)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(583, 29)
        Me.TextBox1.TabIndex = 518
        Me.TextBox1.Text = "TextBox1"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Black
        Me.PictureBox8.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox8.Location = New System.Drawing.Point(54, 390)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox8.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 533
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Black
        Me.PictureBox7.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox7.Location = New System.Drawing.Point(54, 359)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox7.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 532
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox6.Location = New System.Drawing.Point(54, 318)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox6.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 531
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Black
        Me.PictureBox5.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox5.Location = New System.Drawing.Point(54, 289)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox5.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 530
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox4.Location = New System.Drawing.Point(54, 245)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox4.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 529
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox3.Location = New System.Drawing.Point(54, 210)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox3.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 528
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox2.Location = New System.Drawing.Point(54, 169)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox2.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 527
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = Global.DortaTro.My.Resources.Resources.BEL
        Me.PictureBox1.Location = New System.Drawing.Point(54, 136)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox1.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 526
        Me.PictureBox1.TabStop = False
        '
        'LabelB
        '
        Me.LabelB.BackColor = System.Drawing.Color.Silver
        Me.LabelB.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelB.Location = New System.Drawing.Point(706, 281)
        Me.LabelB.Name = "LabelB"
        Me.LabelB.Size = New System.Drawing.Size(23, 135)
        Me.LabelB.TabIndex = 547
        Me.LabelB.Text = "B"
        Me.LabelB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA4
        '
        Me.LabelA4.BackColor = System.Drawing.Color.Silver
        Me.LabelA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA4.Location = New System.Drawing.Point(677, 355)
        Me.LabelA4.Name = "LabelA4"
        Me.LabelA4.Size = New System.Drawing.Size(23, 61)
        Me.LabelA4.TabIndex = 546
        Me.LabelA4.Text = "B2"
        Me.LabelA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA3
        '
        Me.LabelA3.BackColor = System.Drawing.Color.Silver
        Me.LabelA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA3.Location = New System.Drawing.Point(677, 281)
        Me.LabelA3.Name = "LabelA3"
        Me.LabelA3.Size = New System.Drawing.Size(23, 61)
        Me.LabelA3.TabIndex = 545
        Me.LabelA3.Text = "B1"
        Me.LabelA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtFermer
        '
        Me.ButtFermer.BackColor = System.Drawing.Color.LightCyan
        Me.ButtFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtFermer.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ButtFermer.Location = New System.Drawing.Point(343, 78)
        Me.ButtFermer.Name = "ButtFermer"
        Me.ButtFermer.Size = New System.Drawing.Size(85, 23)
        Me.ButtFermer.TabIndex = 548
        Me.ButtFermer.Text = "Fermer"
        Me.ButtFermer.UseVisualStyleBackColor = False
        Me.ButtFermer.Visible = False
        '
        'ButtonPrec
        '
        Me.ButtonPrec.FlatAppearance.BorderSize = 0
        Me.ButtonPrec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrec.Image = Global.DortaTro.My.Resources.Resources.Prec
        Me.ButtonPrec.Location = New System.Drawing.Point(362, 469)
        Me.ButtonPrec.Name = "ButtonPrec"
        Me.ButtonPrec.Size = New System.Drawing.Size(53, 53)
        Me.ButtonPrec.TabIndex = 574
        Me.ButtonPrec.UseVisualStyleBackColor = True
        '
        'FormTri8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(777, 573)
        Me.Controls.Add(Me.ButtonPrec)
        Me.Controls.Add(Me.ButtFermer)
        Me.Controls.Add(Me.LabelB)
        Me.Controls.Add(Me.LabelA4)
        Me.Controls.Add(Me.LabelA3)
        Me.Controls.Add(Me.Labelnb2)
        Me.Controls.Add(Me.Labelnb3)
        Me.Controls.Add(Me.Labelnb8)
        Me.Controls.Add(Me.Labelnb7)
        Me.Controls.Add(Me.Labelnb6)
        Me.Controls.Add(Me.Labelnb5)
        Me.Controls.Add(Me.Labelnb4)
        Me.Controls.Add(Me.Labelnb1)
        Me.Controls.Add(Me.LabelA2)
        Me.Controls.Add(Me.LabelA1)
        Me.Controls.Add(Me.LabelA)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.KeyPreview = True
        Me.Name = "FormTri8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tab8"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Labelnb2 As System.Windows.Forms.Label
    Friend WithEvents Labelnb3 As System.Windows.Forms.Label
    Friend WithEvents Labelnb8 As System.Windows.Forms.Label
    Friend WithEvents Labelnb7 As System.Windows.Forms.Label
    Friend WithEvents Labelnb6 As System.Windows.Forms.Label
    Friend WithEvents Labelnb5 As System.Windows.Forms.Label
    Friend WithEvents Labelnb4 As System.Windows.Forms.Label
    Friend WithEvents Labelnb1 As System.Windows.Forms.Label
    Friend WithEvents LabelA2 As System.Windows.Forms.Label
    Friend WithEvents LabelA1 As System.Windows.Forms.Label
    Friend WithEvents LabelA As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelB As System.Windows.Forms.Label
    Friend WithEvents LabelA4 As System.Windows.Forms.Label
    Friend WithEvents LabelA3 As System.Windows.Forms.Label
    Friend WithEvents ButtFermer As System.Windows.Forms.Button
    Friend WithEvents ButtonPrec As System.Windows.Forms.Button
End Class
