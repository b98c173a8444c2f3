<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptionsJUDO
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

    Friend WithEvents GroupJudogiBleu As System.Windows.Forms.GroupBox
    Friend WithEvents RadioJudogiBleu As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents RadioCeintRouge As System.Windows.Forms.RadioButton
    Friend WithEvents GroupJudoNouvRegle As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabTempsCombat As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabTempsImmob As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxHANDI As System.Windows.Forms.CheckBox
    Friend WithEvents RadioScoreBoardSouris As System.Windows.Forms.RadioButton
    Friend WithEvents RadioScoreBoardClavier As System.Windows.Forms.RadioButton
    Friend WithEvents GroupClavierSouris As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_INT As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_2013 As System.Windows.Forms.CheckBox
    Friend WithEvents ButNote2018 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAffAuto As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupJudogiBleu = New System.Windows.Forms.GroupBox()
        Me.RadioCeintRouge = New System.Windows.Forms.RadioButton()
        Me.RadioJudogiBleu = New System.Windows.Forms.RadioButton()
        Me.CheckBoxHANDI = New System.Windows.Forms.CheckBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.GroupJudoNouvRegle = New System.Windows.Forms.GroupBox()
        Me.ButNote2018 = New System.Windows.Forms.Button()
        Me.GroupClavierSouris = New System.Windows.Forms.Panel()
        Me.RadioScoreBoardClavier = New System.Windows.Forms.RadioButton()
        Me.RadioScoreBoardSouris = New System.Windows.Forms.RadioButton()
        Me.RadioButton_INT = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LabTempsCombat = New System.Windows.Forms.Label()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.LabTempsImmob = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAffAuto = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupJudogiBleu.SuspendLayout()
        Me.GroupJudoNouvRegle.SuspendLayout()
        Me.GroupClavierSouris.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupJudogiBleu
        '
        Me.GroupJudogiBleu.Controls.Add(Me.RadioCeintRouge)
        Me.GroupJudogiBleu.Controls.Add(Me.RadioJudogiBleu)
        Me.GroupJudogiBleu.Controls.Add(Me.CheckBoxHANDI)
        Me.GroupJudogiBleu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupJudogiBleu.Location = New System.Drawing.Point(382, 20)
        Me.GroupJudogiBleu.Name = "GroupJudogiBleu"
        Me.GroupJudogiBleu.Size = New System.Drawing.Size(180, 72)
        Me.GroupJudogiBleu.TabIndex = 2
        Me.GroupJudogiBleu.TabStop = False
        Me.GroupJudogiBleu.Visible = False
        '
        'RadioCeintRouge
        '
        Me.RadioCeintRouge.Location = New System.Drawing.Point(7, 40)
        Me.RadioCeintRouge.Name = "RadioCeintRouge"
        Me.RadioCeintRouge.Size = New System.Drawing.Size(160, 24)
        Me.RadioCeintRouge.TabIndex = 1
        Me.RadioCeintRouge.Text = "Ceinture Rouge"
        '
        'RadioJudogiBleu
        '
        Me.RadioJudogiBleu.Location = New System.Drawing.Point(7, 10)
        Me.RadioJudogiBleu.Name = "RadioJudogiBleu"
        Me.RadioJudogiBleu.Size = New System.Drawing.Size(160, 24)
        Me.RadioJudogiBleu.TabIndex = 0
        Me.RadioJudogiBleu.Text = "Judogi Bleu"
        '
        'CheckBoxHANDI
        '
        Me.CheckBoxHANDI.AutoSize = True
        Me.CheckBoxHANDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxHANDI.Location = New System.Drawing.Point(6, 0)
        Me.CheckBoxHANDI.Name = "CheckBoxHANDI"
        Me.CheckBoxHANDI.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxHANDI.TabIndex = 46
        Me.CheckBoxHANDI.Text = "Option Handicap"
        Me.CheckBoxHANDI.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(497, 467)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 27)
        Me.ButtonOK.TabIndex = 28
        Me.ButtonOK.Text = "OK"
        '
        'GroupJudoNouvRegle
        '
        Me.GroupJudoNouvRegle.Controls.Add(Me.ButNote2018)
        Me.GroupJudoNouvRegle.Controls.Add(Me.GroupClavierSouris)
        Me.GroupJudoNouvRegle.Controls.Add(Me.RadioButton_INT)
        Me.GroupJudoNouvRegle.Controls.Add(Me.RadioButton7)
        Me.GroupJudoNouvRegle.Location = New System.Drawing.Point(29, 12)
        Me.GroupJudoNouvRegle.Name = "GroupJudoNouvRegle"
        Me.GroupJudoNouvRegle.Size = New System.Drawing.Size(289, 76)
        Me.GroupJudoNouvRegle.TabIndex = 29
        Me.GroupJudoNouvRegle.TabStop = False
        '
        'ButNote2018
        '
        Me.ButNote2018.Location = New System.Drawing.Point(147, 38)
        Me.ButNote2018.Name = "ButNote2018"
        Me.ButNote2018.Size = New System.Drawing.Size(75, 23)
        Me.ButNote2018.TabIndex = 3
        Me.ButNote2018.Text = "Note 2018"
        Me.ButNote2018.UseVisualStyleBackColor = True
        '
        'GroupClavierSouris
        '
        Me.GroupClavierSouris.Controls.Add(Me.RadioScoreBoardClavier)
        Me.GroupClavierSouris.Controls.Add(Me.RadioScoreBoardSouris)
        Me.GroupClavierSouris.Location = New System.Drawing.Point(264, 8)
        Me.GroupClavierSouris.Name = "GroupClavierSouris"
        Me.GroupClavierSouris.Size = New System.Drawing.Size(305, 75)
        Me.GroupClavierSouris.TabIndex = 47
        Me.GroupClavierSouris.Visible = False
        '
        'RadioScoreBoardClavier
        '
        Me.RadioScoreBoardClavier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioScoreBoardClavier.Location = New System.Drawing.Point(18, 40)
        Me.RadioScoreBoardClavier.Name = "RadioScoreBoardClavier"
        Me.RadioScoreBoardClavier.Size = New System.Drawing.Size(275, 24)
        Me.RadioScoreBoardClavier.TabIndex = 0
        Me.RadioScoreBoardClavier.Text = "Feuille de match clavier"
        '
        'RadioScoreBoardSouris
        '
        Me.RadioScoreBoardSouris.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioScoreBoardSouris.Location = New System.Drawing.Point(18, 10)
        Me.RadioScoreBoardSouris.Name = "RadioScoreBoardSouris"
        Me.RadioScoreBoardSouris.Size = New System.Drawing.Size(275, 24)
        Me.RadioScoreBoardSouris.TabIndex = 0
        Me.RadioScoreBoardSouris.Text = "Feuille de match souris"
        '
        'RadioButton_INT
        '
        Me.RadioButton_INT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton_INT.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadioButton_INT.Location = New System.Drawing.Point(4, 38)
        Me.RadioButton_INT.Name = "RadioButton_INT"
        Me.RadioButton_INT.Size = New System.Drawing.Size(137, 24)
        Me.RadioButton_INT.TabIndex = 2
        Me.RadioButton_INT.Text = "IJF"
        '
        'RadioButton7
        '
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadioButton7.Location = New System.Drawing.Point(4, 8)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(206, 24)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "FFJDA"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(61, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 16)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(61, 282)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 16)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(61, 244)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 16)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(61, 206)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(33, 386)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 20)
        Me.TextBox1.TabIndex = 37
        '
        'LabTempsCombat
        '
        Me.LabTempsCombat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTempsCombat.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabTempsCombat.Location = New System.Drawing.Point(26, 114)
        Me.LabTempsCombat.Name = "LabTempsCombat"
        Me.LabTempsCombat.Size = New System.Drawing.Size(176, 32)
        Me.LabTempsCombat.TabIndex = 36
        Me.LabTempsCombat.Text = "Temps de combat"
        Me.LabTempsCombat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton6
        '
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(29, 352)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(258, 24)
        Me.RadioButton6.TabIndex = 35
        Me.RadioButton6.Text = "Autre en secondes exp. 6 mn=360"
        '
        'RadioButton5
        '
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(29, 314)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(26, 24)
        Me.RadioButton5.TabIndex = 34
        Me.RadioButton5.Text = "5"
        '
        'RadioButton4
        '
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(29, 276)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(26, 24)
        Me.RadioButton4.TabIndex = 33
        Me.RadioButton4.Text = "4"
        '
        'RadioButton3
        '
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(29, 238)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(26, 24)
        Me.RadioButton3.TabIndex = 32
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(29, 200)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(26, 24)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(29, 162)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(156, 24)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.Text = "1 minute 30 sec."
        '
        'LabTempsImmob
        '
        Me.LabTempsImmob.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTempsImmob.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabTempsImmob.Location = New System.Drawing.Point(290, 114)
        Me.LabTempsImmob.Name = "LabTempsImmob"
        Me.LabTempsImmob.Size = New System.Drawing.Size(200, 32)
        Me.LabTempsImmob.TabIndex = 42
        Me.LabTempsImmob.Text = "Temps d'immobilisation"
        Me.LabTempsImmob.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.RadioButton9)
        Me.Panel1.Controls.Add(Me.RadioButton20)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.RadioButton25)
        Me.Panel1.Location = New System.Drawing.Point(267, 140)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(305, 226)
        Me.Panel1.TabIndex = 45
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(30, 170)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(88, 20)
        Me.TextBox4.TabIndex = 50
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(30, 136)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(88, 20)
        Me.TextBox3.TabIndex = 49
        Me.TextBox3.Text = "10"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(30, 106)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(88, 20)
        Me.TextBox2.TabIndex = 48
        '
        'RadioButton9
        '
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(26, 72)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(258, 24)
        Me.RadioButton9.TabIndex = 47
        Me.RadioButton9.Text = "Autre en secondes exp. 6 mn=360"
        '
        'RadioButton20
        '
        Me.RadioButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(26, 24)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(269, 24)
        Me.RadioButton20.TabIndex = 46
        Me.RadioButton20.Text = "IP-20, WA-10"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(121, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Yuko"
        Me.Label7.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(121, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 16)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Waza Ari"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(121, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 16)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Ippon"
        '
        'RadioButton25
        '
        Me.RadioButton25.Checked = True
        Me.RadioButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.Location = New System.Drawing.Point(19, 190)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(269, 24)
        Me.RadioButton25.TabIndex = 45
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "Minimes à seniors IP-25, WA-20, YK-15"
        Me.RadioButton25.Visible = False
        '
        'RadioButton8
        '
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.RadioButton8.Location = New System.Drawing.Point(29, 87)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(160, 24)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox_2013)
        Me.GroupBox1.Location = New System.Drawing.Point(267, 372)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 40)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'CheckBox_2013
        '
        Me.CheckBox_2013.AutoSize = True
        Me.CheckBox_2013.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_2013.Location = New System.Drawing.Point(7, 13)
        Me.CheckBox_2013.Name = "CheckBox_2013"
        Me.CheckBox_2013.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox_2013.TabIndex = 46
        Me.CheckBox_2013.Text = "2013-2016"
        Me.CheckBox_2013.UseVisualStyleBackColor = True
        '
        'CheckBoxAffAuto
        '
        Me.CheckBoxAffAuto.AutoSize = True
        Me.CheckBoxAffAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxAffAuto.ForeColor = System.Drawing.SystemColors.Desktop
        Me.CheckBoxAffAuto.Location = New System.Drawing.Point(22, 10)
        Me.CheckBoxAffAuto.Name = "CheckBoxAffAuto"
        Me.CheckBoxAffAuto.Size = New System.Drawing.Size(231, 17)
        Me.CheckBoxAffAuto.TabIndex = 49
        Me.CheckBoxAffAuto.Text = "Affichage automatique du vainqueur"
        Me.CheckBoxAffAuto.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CheckBoxAffAuto)
        Me.Panel2.Location = New System.Drawing.Point(159, 418)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(276, 40)
        Me.Panel2.TabIndex = 50
        '
        'FormOptionsJUDO
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(595, 519)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabTempsImmob)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabTempsCombat)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.GroupJudoNouvRegle)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupJudogiBleu)
        Me.Name = "FormOptionsJUDO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options JUDO"
        Me.GroupJudogiBleu.ResumeLayout(False)
        Me.GroupJudogiBleu.PerformLayout()
        Me.GroupJudoNouvRegle.ResumeLayout(False)
        Me.GroupClavierSouris.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
