<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAppel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabMatch2 = New System.Windows.Forms.Label()
        Me.LabNomCat = New System.Windows.Forms.Label()
        Me.Label3Bis = New System.Windows.Forms.Label()
        Me.Label4Bis = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PicturePaysRouge = New System.Windows.Forms.PictureBox()
        Me.PicturePaysBlanc = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(3, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(787, 45)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Se présentent "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(260, 462)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(272, 39)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Se préparent"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkGray
        Me.Button1.Location = New System.Drawing.Point(396, 707)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(1)
        Me.Button1.Size = New System.Drawing.Size(49, 38)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "OK"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(4, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(785, 49)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(4, 293)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(785, 49)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(51, 504)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(692, 32)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(51, 588)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(692, 32)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(140, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(513, 40)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabMatch2
        '
        Me.LabMatch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabMatch2.ForeColor = System.Drawing.Color.White
        Me.LabMatch2.Location = New System.Drawing.Point(260, 427)
        Me.LabMatch2.Name = "LabMatch2"
        Me.LabMatch2.Size = New System.Drawing.Size(272, 38)
        Me.LabMatch2.TabIndex = 12
        Me.LabMatch2.Text = "Se préparent"
        Me.LabMatch2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabNomCat
        '
        Me.LabNomCat.BackColor = System.Drawing.Color.Transparent
        Me.LabNomCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNomCat.ForeColor = System.Drawing.Color.LawnGreen
        Me.LabNomCat.Location = New System.Drawing.Point(165, 644)
        Me.LabNomCat.Name = "LabNomCat"
        Me.LabNomCat.Size = New System.Drawing.Size(462, 60)
        Me.LabNomCat.TabIndex = 173
        Me.LabNomCat.Text = "Catégorie"
        Me.LabNomCat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3Bis
        '
        Me.Label3Bis.AutoSize = True
        Me.Label3Bis.BackColor = System.Drawing.Color.Black
        Me.Label3Bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3Bis.ForeColor = System.Drawing.Color.White
        Me.Label3Bis.Location = New System.Drawing.Point(141, 210)
        Me.Label3Bis.Name = "Label3Bis"
        Me.Label3Bis.Size = New System.Drawing.Size(0, 51)
        Me.Label3Bis.TabIndex = 7
        Me.Label3Bis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4Bis
        '
        Me.Label4Bis.AutoSize = True
        Me.Label4Bis.BackColor = System.Drawing.Color.Black
        Me.Label4Bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4Bis.ForeColor = System.Drawing.Color.White
        Me.Label4Bis.Location = New System.Drawing.Point(141, 353)
        Me.Label4Bis.Name = "Label4Bis"
        Me.Label4Bis.Size = New System.Drawing.Size(0, 51)
        Me.Label4Bis.TabIndex = 7
        Me.Label4Bis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(140, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(513, 40)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicturePaysRouge
        '
        Me.PicturePaysRouge.BackColor = System.Drawing.Color.White
        Me.PicturePaysRouge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysRouge.Image = My.Resources.FRA
        Me.PicturePaysRouge.Location = New System.Drawing.Point(7, 203)
        Me.PicturePaysRouge.Name = "PicturePaysRouge"
        Me.PicturePaysRouge.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysRouge.Size = New System.Drawing.Size(85, 63)
        Me.PicturePaysRouge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysRouge.TabIndex = 242
        Me.PicturePaysRouge.TabStop = False
        '
        'PicturePaysBlanc
        '
        Me.PicturePaysBlanc.BackColor = System.Drawing.Color.White
        Me.PicturePaysBlanc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePaysBlanc.Image = My.Resources.FRA
        Me.PicturePaysBlanc.Location = New System.Drawing.Point(7, 346)
        Me.PicturePaysBlanc.Name = "PicturePaysBlanc"
        Me.PicturePaysBlanc.Padding = New System.Windows.Forms.Padding(1)
        Me.PicturePaysBlanc.Size = New System.Drawing.Size(85, 63)
        Me.PicturePaysBlanc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicturePaysBlanc.TabIndex = 241
        Me.PicturePaysBlanc.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Chrono
        Me.PictureBox1.Location = New System.Drawing.Point(322, 707)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 38)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 243
        Me.PictureBox1.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = My.Resources.FRA
        Me.PictureBox5.Location = New System.Drawing.Point(47, 539)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox5.Size = New System.Drawing.Size(45, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 244
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Image = My.Resources.FRA
        Me.PictureBox6.Location = New System.Drawing.Point(47, 623)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox6.Size = New System.Drawing.Size(45, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 244
        Me.PictureBox6.TabStop = False
        '
        'FormAppel
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(792, 769)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PicturePaysRouge)
        Me.Controls.Add(Me.PicturePaysBlanc)
        Me.Controls.Add(Me.LabNomCat)
        Me.Controls.Add(Me.LabMatch2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label4Bis)
        Me.Controls.Add(Me.Label3Bis)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "FormAppel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PicturePaysRouge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePaysBlanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabNomCat As System.Windows.Forms.Label
    Friend WithEvents Label3Bis As System.Windows.Forms.Label
    Friend WithEvents Label4Bis As System.Windows.Forms.Label
    Friend WithEvents PicturePaysBlanc As System.Windows.Forms.PictureBox
    Friend WithEvents PicturePaysRouge As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents LabMatch2 As System.Windows.Forms.Label
End Class
