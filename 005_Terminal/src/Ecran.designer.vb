Partial Class Ecran
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LabCat1 = New System.Windows.Forms.Label
        Me.LabCat2 = New System.Windows.Forms.Label
        Me.LabCat3 = New System.Windows.Forms.Label
        Me.LabCat4 = New System.Windows.Forms.Label
        Me.LabCat5 = New System.Windows.Forms.Label
        Me.LabCat6 = New System.Windows.Forms.Label
        Me.LabCat7 = New System.Windows.Forms.Label
        Me.LabCat8 = New System.Windows.Forms.Label
        Me.LabCalled1 = New System.Windows.Forms.Label
        Me.LabCalled2 = New System.Windows.Forms.Label
        Me.LabCalled3 = New System.Windows.Forms.Label
        Me.LabCalled4 = New System.Windows.Forms.Label
        Me.LabCalled5 = New System.Windows.Forms.Label
        Me.LabCalled6 = New System.Windows.Forms.Label
        Me.LabCalled7 = New System.Windows.Forms.Label
        Me.LabCalled8 = New System.Windows.Forms.Label
        Me.LabCalledNR8 = New System.Windows.Forms.Label
        Me.LabCalledNR7 = New System.Windows.Forms.Label
        Me.LabCalledNR6 = New System.Windows.Forms.Label
        Me.LabCalledNR5 = New System.Windows.Forms.Label
        Me.LabCalledNR4 = New System.Windows.Forms.Label
        Me.LabCalledNR3 = New System.Windows.Forms.Label
        Me.LabCalledNR2 = New System.Windows.Forms.Label
        Me.LabCalledNR1 = New System.Windows.Forms.Label
        Me.LabCalledNB1 = New System.Windows.Forms.Label
        Me.LabCalledNB2 = New System.Windows.Forms.Label
        Me.LabCalledNB3 = New System.Windows.Forms.Label
        Me.LabCalledNB4 = New System.Windows.Forms.Label
        Me.LabCalledNB5 = New System.Windows.Forms.Label
        Me.LabCalledNB6 = New System.Windows.Forms.Label
        Me.LabCalledNB7 = New System.Windows.Forms.Label
        Me.LabCalledNB8 = New System.Windows.Forms.Label
        Me.LabReady1 = New System.Windows.Forms.Label
        Me.LabReady2 = New System.Windows.Forms.Label
        Me.LabReady3 = New System.Windows.Forms.Label
        Me.LabReady4 = New System.Windows.Forms.Label
        Me.LabReady5 = New System.Windows.Forms.Label
        Me.LabReady6 = New System.Windows.Forms.Label
        Me.LabReady7 = New System.Windows.Forms.Label
        Me.LabReady8 = New System.Windows.Forms.Label
        Me.LabReadyNR1 = New System.Windows.Forms.Label
        Me.LabReadyNR2 = New System.Windows.Forms.Label
        Me.LabReadyNR3 = New System.Windows.Forms.Label
        Me.LabReadyNR4 = New System.Windows.Forms.Label
        Me.LabReadyNR5 = New System.Windows.Forms.Label
        Me.LabReadyNR6 = New System.Windows.Forms.Label
        Me.LabReadyNR7 = New System.Windows.Forms.Label
        Me.LabReadyNR8 = New System.Windows.Forms.Label
        Me.LabReadyNB1 = New System.Windows.Forms.Label
        Me.LabReadyNB2 = New System.Windows.Forms.Label
        Me.LabReadyNB3 = New System.Windows.Forms.Label
        Me.LabReadyNB4 = New System.Windows.Forms.Label
        Me.LabReadyNB5 = New System.Windows.Forms.Label
        Me.LabReadyNB6 = New System.Windows.Forms.Label
        Me.LabReadyNB7 = New System.Windows.Forms.Label
        Me.LabReadyNB8 = New System.Windows.Forms.Label
        Me.LabNext1 = New System.Windows.Forms.Label
        Me.LabNext2 = New System.Windows.Forms.Label
        Me.LabNext3 = New System.Windows.Forms.Label
        Me.LabNext4 = New System.Windows.Forms.Label
        Me.LabNext5 = New System.Windows.Forms.Label
        Me.LabNext6 = New System.Windows.Forms.Label
        Me.LabNext7 = New System.Windows.Forms.Label
        Me.LabNext8 = New System.Windows.Forms.Label
        Me.LabNextNR1 = New System.Windows.Forms.Label
        Me.LabNextNR2 = New System.Windows.Forms.Label
        Me.LabNextNR3 = New System.Windows.Forms.Label
        Me.LabNextNR4 = New System.Windows.Forms.Label
        Me.LabNextNR5 = New System.Windows.Forms.Label
        Me.LabNextNR6 = New System.Windows.Forms.Label
        Me.LabNextNR7 = New System.Windows.Forms.Label
        Me.LabNextNR8 = New System.Windows.Forms.Label
        Me.LabNextNB1 = New System.Windows.Forms.Label
        Me.LabNextNB2 = New System.Windows.Forms.Label
        Me.LabNextNB3 = New System.Windows.Forms.Label
        Me.LabNextNB4 = New System.Windows.Forms.Label
        Me.LabNextNB5 = New System.Windows.Forms.Label
        Me.LabNextNB6 = New System.Windows.Forms.Label
        Me.LabNextNB7 = New System.Windows.Forms.Label
        Me.LabNextNB8 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(494, 168)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Click"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 173)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(494, 168)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Click"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 346)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(494, 168)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Click"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 518)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(494, 168)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Click"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(514, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(494, 168)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Click"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(514, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(494, 168)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Click"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(514, 346)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(494, 168)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Click"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(514, 518)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(494, 168)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Click"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(472, 686)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabCat1
        '
        Me.LabCat1.AutoSize = True
        Me.LabCat1.BackColor = System.Drawing.Color.White
        Me.LabCat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat1.Location = New System.Drawing.Point(12, 4)
        Me.LabCat1.Name = "LabCat1"
        Me.LabCat1.Size = New System.Drawing.Size(0, 20)
        Me.LabCat1.TabIndex = 9
        Me.LabCat1.Visible = False
        '
        'LabCat2
        '
        Me.LabCat2.AutoSize = True
        Me.LabCat2.BackColor = System.Drawing.Color.White
        Me.LabCat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat2.Location = New System.Drawing.Point(12, 176)
        Me.LabCat2.Name = "LabCat2"
        Me.LabCat2.Size = New System.Drawing.Size(0, 20)
        Me.LabCat2.TabIndex = 10
        Me.LabCat2.Visible = False
        '
        'LabCat3
        '
        Me.LabCat3.AutoSize = True
        Me.LabCat3.BackColor = System.Drawing.Color.White
        Me.LabCat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat3.Location = New System.Drawing.Point(11, 349)
        Me.LabCat3.Name = "LabCat3"
        Me.LabCat3.Size = New System.Drawing.Size(0, 20)
        Me.LabCat3.TabIndex = 11
        Me.LabCat3.Visible = False
        '
        'LabCat4
        '
        Me.LabCat4.AutoSize = True
        Me.LabCat4.BackColor = System.Drawing.Color.White
        Me.LabCat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat4.Location = New System.Drawing.Point(12, 520)
        Me.LabCat4.Name = "LabCat4"
        Me.LabCat4.Size = New System.Drawing.Size(0, 20)
        Me.LabCat4.TabIndex = 12
        Me.LabCat4.Visible = False
        '
        'LabCat5
        '
        Me.LabCat5.AutoSize = True
        Me.LabCat5.BackColor = System.Drawing.Color.White
        Me.LabCat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat5.Location = New System.Drawing.Point(519, 2)
        Me.LabCat5.Name = "LabCat5"
        Me.LabCat5.Size = New System.Drawing.Size(0, 20)
        Me.LabCat5.TabIndex = 13
        Me.LabCat5.Visible = False
        '
        'LabCat6
        '
        Me.LabCat6.AutoSize = True
        Me.LabCat6.BackColor = System.Drawing.Color.White
        Me.LabCat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat6.Location = New System.Drawing.Point(517, 175)
        Me.LabCat6.Name = "LabCat6"
        Me.LabCat6.Size = New System.Drawing.Size(0, 20)
        Me.LabCat6.TabIndex = 14
        Me.LabCat6.Visible = False
        '
        'LabCat7
        '
        Me.LabCat7.AutoSize = True
        Me.LabCat7.BackColor = System.Drawing.Color.White
        Me.LabCat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat7.Location = New System.Drawing.Point(518, 349)
        Me.LabCat7.Name = "LabCat7"
        Me.LabCat7.Size = New System.Drawing.Size(0, 20)
        Me.LabCat7.TabIndex = 15
        Me.LabCat7.Visible = False
        '
        'LabCat8
        '
        Me.LabCat8.AutoSize = True
        Me.LabCat8.BackColor = System.Drawing.Color.White
        Me.LabCat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCat8.Location = New System.Drawing.Point(518, 520)
        Me.LabCat8.Name = "LabCat8"
        Me.LabCat8.Size = New System.Drawing.Size(0, 20)
        Me.LabCat8.TabIndex = 16
        Me.LabCat8.Visible = False
        '
        'LabCalled1
        '
        Me.LabCalled1.AutoSize = True
        Me.LabCalled1.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled1.Location = New System.Drawing.Point(9, 23)
        Me.LabCalled1.Name = "LabCalled1"
        Me.LabCalled1.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled1.TabIndex = 17
        Me.LabCalled1.Visible = False
        '
        'LabCalled2
        '
        Me.LabCalled2.AutoSize = True
        Me.LabCalled2.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled2.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled2.Location = New System.Drawing.Point(10, 196)
        Me.LabCalled2.Name = "LabCalled2"
        Me.LabCalled2.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled2.TabIndex = 18
        Me.LabCalled2.Visible = False
        '
        'LabCalled3
        '
        Me.LabCalled3.AutoSize = True
        Me.LabCalled3.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled3.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled3.Location = New System.Drawing.Point(12, 367)
        Me.LabCalled3.Name = "LabCalled3"
        Me.LabCalled3.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled3.TabIndex = 19
        Me.LabCalled3.Visible = False
        '
        'LabCalled4
        '
        Me.LabCalled4.AutoSize = True
        Me.LabCalled4.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled4.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled4.Location = New System.Drawing.Point(11, 537)
        Me.LabCalled4.Name = "LabCalled4"
        Me.LabCalled4.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled4.TabIndex = 20
        Me.LabCalled4.Visible = False
        '
        'LabCalled5
        '
        Me.LabCalled5.AutoSize = True
        Me.LabCalled5.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled5.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled5.Location = New System.Drawing.Point(517, 19)
        Me.LabCalled5.Name = "LabCalled5"
        Me.LabCalled5.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled5.TabIndex = 21
        Me.LabCalled5.Visible = False
        '
        'LabCalled6
        '
        Me.LabCalled6.AutoSize = True
        Me.LabCalled6.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled6.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled6.Location = New System.Drawing.Point(515, 194)
        Me.LabCalled6.Name = "LabCalled6"
        Me.LabCalled6.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled6.TabIndex = 22
        Me.LabCalled6.Visible = False
        '
        'LabCalled7
        '
        Me.LabCalled7.AutoSize = True
        Me.LabCalled7.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled7.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled7.Location = New System.Drawing.Point(518, 366)
        Me.LabCalled7.Name = "LabCalled7"
        Me.LabCalled7.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled7.TabIndex = 23
        Me.LabCalled7.Visible = False
        '
        'LabCalled8
        '
        Me.LabCalled8.AutoSize = True
        Me.LabCalled8.BackColor = System.Drawing.Color.Yellow
        Me.LabCalled8.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalled8.Location = New System.Drawing.Point(517, 537)
        Me.LabCalled8.Name = "LabCalled8"
        Me.LabCalled8.Size = New System.Drawing.Size(0, 16)
        Me.LabCalled8.TabIndex = 24
        Me.LabCalled8.Visible = False
        '
        'LabCalledNR8
        '
        Me.LabCalledNR8.AutoSize = True
        Me.LabCalledNR8.BackColor = System.Drawing.Color.White
        Me.LabCalledNR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR8.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR8.Location = New System.Drawing.Point(518, 546)
        Me.LabCalledNR8.Name = "LabCalledNR8"
        Me.LabCalledNR8.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR8.TabIndex = 32
        Me.LabCalledNR8.Visible = False
        '
        'LabCalledNR7
        '
        Me.LabCalledNR7.AutoSize = True
        Me.LabCalledNR7.BackColor = System.Drawing.Color.White
        Me.LabCalledNR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR7.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR7.Location = New System.Drawing.Point(516, 376)
        Me.LabCalledNR7.Name = "LabCalledNR7"
        Me.LabCalledNR7.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR7.TabIndex = 31
        Me.LabCalledNR7.Visible = False
        '
        'LabCalledNR6
        '
        Me.LabCalledNR6.AutoSize = True
        Me.LabCalledNR6.BackColor = System.Drawing.Color.White
        Me.LabCalledNR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR6.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR6.Location = New System.Drawing.Point(517, 205)
        Me.LabCalledNR6.Name = "LabCalledNR6"
        Me.LabCalledNR6.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR6.TabIndex = 30
        Me.LabCalledNR6.Visible = False
        '
        'LabCalledNR5
        '
        Me.LabCalledNR5.AutoSize = True
        Me.LabCalledNR5.BackColor = System.Drawing.Color.White
        Me.LabCalledNR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR5.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR5.Location = New System.Drawing.Point(520, 30)
        Me.LabCalledNR5.Name = "LabCalledNR5"
        Me.LabCalledNR5.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR5.TabIndex = 29
        Me.LabCalledNR5.Visible = False
        '
        'LabCalledNR4
        '
        Me.LabCalledNR4.AutoSize = True
        Me.LabCalledNR4.BackColor = System.Drawing.Color.White
        Me.LabCalledNR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR4.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR4.Location = New System.Drawing.Point(11, 546)
        Me.LabCalledNR4.Name = "LabCalledNR4"
        Me.LabCalledNR4.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR4.TabIndex = 28
        Me.LabCalledNR4.Visible = False
        '
        'LabCalledNR3
        '
        Me.LabCalledNR3.AutoSize = True
        Me.LabCalledNR3.BackColor = System.Drawing.Color.White
        Me.LabCalledNR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR3.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR3.Location = New System.Drawing.Point(10, 375)
        Me.LabCalledNR3.Name = "LabCalledNR3"
        Me.LabCalledNR3.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR3.TabIndex = 27
        Me.LabCalledNR3.Visible = False
        '
        'LabCalledNR2
        '
        Me.LabCalledNR2.AutoSize = True
        Me.LabCalledNR2.BackColor = System.Drawing.Color.White
        Me.LabCalledNR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR2.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR2.Location = New System.Drawing.Point(9, 205)
        Me.LabCalledNR2.Name = "LabCalledNR2"
        Me.LabCalledNR2.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR2.TabIndex = 26
        Me.LabCalledNR2.Visible = False
        '
        'LabCalledNR1
        '
        Me.LabCalledNR1.AutoSize = True
        Me.LabCalledNR1.BackColor = System.Drawing.Color.White
        Me.LabCalledNR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNR1.ForeColor = System.Drawing.Color.Red
        Me.LabCalledNR1.Location = New System.Drawing.Point(11, 34)
        Me.LabCalledNR1.Name = "LabCalledNR1"
        Me.LabCalledNR1.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNR1.TabIndex = 25
        Me.LabCalledNR1.Visible = False
        '
        'LabCalledNB1
        '
        Me.LabCalledNB1.AutoSize = True
        Me.LabCalledNB1.BackColor = System.Drawing.Color.White
        Me.LabCalledNB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB1.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB1.Location = New System.Drawing.Point(7, 51)
        Me.LabCalledNB1.Name = "LabCalledNB1"
        Me.LabCalledNB1.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB1.TabIndex = 33
        Me.LabCalledNB1.Visible = False
        '
        'LabCalledNB2
        '
        Me.LabCalledNB2.AutoSize = True
        Me.LabCalledNB2.BackColor = System.Drawing.Color.White
        Me.LabCalledNB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB2.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB2.Location = New System.Drawing.Point(11, 222)
        Me.LabCalledNB2.Name = "LabCalledNB2"
        Me.LabCalledNB2.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB2.TabIndex = 34
        Me.LabCalledNB2.Visible = False
        '
        'LabCalledNB3
        '
        Me.LabCalledNB3.AutoSize = True
        Me.LabCalledNB3.BackColor = System.Drawing.Color.White
        Me.LabCalledNB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB3.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB3.Location = New System.Drawing.Point(10, 390)
        Me.LabCalledNB3.Name = "LabCalledNB3"
        Me.LabCalledNB3.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB3.TabIndex = 35
        Me.LabCalledNB3.Visible = False
        '
        'LabCalledNB4
        '
        Me.LabCalledNB4.AutoSize = True
        Me.LabCalledNB4.BackColor = System.Drawing.Color.White
        Me.LabCalledNB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB4.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB4.Location = New System.Drawing.Point(12, 561)
        Me.LabCalledNB4.Name = "LabCalledNB4"
        Me.LabCalledNB4.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB4.TabIndex = 36
        Me.LabCalledNB4.Visible = False
        '
        'LabCalledNB5
        '
        Me.LabCalledNB5.AutoSize = True
        Me.LabCalledNB5.BackColor = System.Drawing.Color.White
        Me.LabCalledNB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB5.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB5.Location = New System.Drawing.Point(521, 48)
        Me.LabCalledNB5.Name = "LabCalledNB5"
        Me.LabCalledNB5.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB5.TabIndex = 37
        Me.LabCalledNB5.Visible = False
        '
        'LabCalledNB6
        '
        Me.LabCalledNB6.AutoSize = True
        Me.LabCalledNB6.BackColor = System.Drawing.Color.White
        Me.LabCalledNB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB6.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB6.Location = New System.Drawing.Point(518, 221)
        Me.LabCalledNB6.Name = "LabCalledNB6"
        Me.LabCalledNB6.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB6.TabIndex = 38
        Me.LabCalledNB6.Visible = False
        '
        'LabCalledNB7
        '
        Me.LabCalledNB7.AutoSize = True
        Me.LabCalledNB7.BackColor = System.Drawing.Color.White
        Me.LabCalledNB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB7.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB7.Location = New System.Drawing.Point(520, 394)
        Me.LabCalledNB7.Name = "LabCalledNB7"
        Me.LabCalledNB7.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB7.TabIndex = 39
        Me.LabCalledNB7.Visible = False
        '
        'LabCalledNB8
        '
        Me.LabCalledNB8.AutoSize = True
        Me.LabCalledNB8.BackColor = System.Drawing.Color.White
        Me.LabCalledNB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCalledNB8.ForeColor = System.Drawing.Color.Blue
        Me.LabCalledNB8.Location = New System.Drawing.Point(518, 560)
        Me.LabCalledNB8.Name = "LabCalledNB8"
        Me.LabCalledNB8.Size = New System.Drawing.Size(0, 20)
        Me.LabCalledNB8.TabIndex = 40
        Me.LabCalledNB8.Visible = False
        '
        'LabReady1
        '
        Me.LabReady1.AutoSize = True
        Me.LabReady1.BackColor = System.Drawing.Color.Yellow
        Me.LabReady1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady1.Location = New System.Drawing.Point(15, 71)
        Me.LabReady1.Name = "LabReady1"
        Me.LabReady1.Size = New System.Drawing.Size(0, 16)
        Me.LabReady1.TabIndex = 41
        Me.LabReady1.Visible = False
        '
        'LabReady2
        '
        Me.LabReady2.AutoSize = True
        Me.LabReady2.BackColor = System.Drawing.Color.Yellow
        Me.LabReady2.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady2.Location = New System.Drawing.Point(10, 239)
        Me.LabReady2.Name = "LabReady2"
        Me.LabReady2.Size = New System.Drawing.Size(0, 16)
        Me.LabReady2.TabIndex = 42
        Me.LabReady2.Visible = False
        '
        'LabReady3
        '
        Me.LabReady3.AutoSize = True
        Me.LabReady3.BackColor = System.Drawing.Color.Yellow
        Me.LabReady3.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady3.Location = New System.Drawing.Point(13, 410)
        Me.LabReady3.Name = "LabReady3"
        Me.LabReady3.Size = New System.Drawing.Size(0, 16)
        Me.LabReady3.TabIndex = 43
        Me.LabReady3.Visible = False
        '
        'LabReady4
        '
        Me.LabReady4.AutoSize = True
        Me.LabReady4.BackColor = System.Drawing.Color.Yellow
        Me.LabReady4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady4.Location = New System.Drawing.Point(14, 577)
        Me.LabReady4.Name = "LabReady4"
        Me.LabReady4.Size = New System.Drawing.Size(0, 13)
        Me.LabReady4.TabIndex = 44
        Me.LabReady4.Visible = False
        '
        'LabReady5
        '
        Me.LabReady5.AutoSize = True
        Me.LabReady5.BackColor = System.Drawing.Color.Yellow
        Me.LabReady5.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady5.Location = New System.Drawing.Point(519, 65)
        Me.LabReady5.Name = "LabReady5"
        Me.LabReady5.Size = New System.Drawing.Size(0, 16)
        Me.LabReady5.TabIndex = 45
        Me.LabReady5.Visible = False
        '
        'LabReady6
        '
        Me.LabReady6.AutoSize = True
        Me.LabReady6.BackColor = System.Drawing.Color.Yellow
        Me.LabReady6.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady6.Location = New System.Drawing.Point(517, 236)
        Me.LabReady6.Name = "LabReady6"
        Me.LabReady6.Size = New System.Drawing.Size(0, 16)
        Me.LabReady6.TabIndex = 46
        Me.LabReady6.Visible = False
        '
        'LabReady7
        '
        Me.LabReady7.AutoSize = True
        Me.LabReady7.BackColor = System.Drawing.Color.Yellow
        Me.LabReady7.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady7.Location = New System.Drawing.Point(520, 410)
        Me.LabReady7.Name = "LabReady7"
        Me.LabReady7.Size = New System.Drawing.Size(0, 16)
        Me.LabReady7.TabIndex = 47
        Me.LabReady7.Visible = False
        '
        'LabReady8
        '
        Me.LabReady8.AutoSize = True
        Me.LabReady8.BackColor = System.Drawing.Color.Yellow
        Me.LabReady8.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReady8.Location = New System.Drawing.Point(519, 578)
        Me.LabReady8.Name = "LabReady8"
        Me.LabReady8.Size = New System.Drawing.Size(0, 16)
        Me.LabReady8.TabIndex = 48
        Me.LabReady8.Visible = False
        '
        'LabReadyNR1
        '
        Me.LabReadyNR1.AutoSize = True
        Me.LabReadyNR1.BackColor = System.Drawing.Color.White
        Me.LabReadyNR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR1.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR1.Location = New System.Drawing.Point(11, 82)
        Me.LabReadyNR1.Name = "LabReadyNR1"
        Me.LabReadyNR1.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNR1.TabIndex = 49
        Me.LabReadyNR1.Visible = False
        '
        'LabReadyNR2
        '
        Me.LabReadyNR2.AutoSize = True
        Me.LabReadyNR2.BackColor = System.Drawing.Color.White
        Me.LabReadyNR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR2.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR2.Location = New System.Drawing.Point(9, 251)
        Me.LabReadyNR2.Name = "LabReadyNR2"
        Me.LabReadyNR2.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNR2.TabIndex = 50
        Me.LabReadyNR2.Visible = False
        '
        'LabReadyNR3
        '
        Me.LabReadyNR3.AutoSize = True
        Me.LabReadyNR3.BackColor = System.Drawing.Color.White
        Me.LabReadyNR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR3.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR3.Location = New System.Drawing.Point(13, 420)
        Me.LabReadyNR3.Name = "LabReadyNR3"
        Me.LabReadyNR3.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNR3.TabIndex = 51
        Me.LabReadyNR3.Visible = False
        '
        'LabReadyNR4
        '
        Me.LabReadyNR4.AutoSize = True
        Me.LabReadyNR4.BackColor = System.Drawing.Color.White
        Me.LabReadyNR4.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR4.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR4.Location = New System.Drawing.Point(11, 586)
        Me.LabReadyNR4.Name = "LabReadyNR4"
        Me.LabReadyNR4.Size = New System.Drawing.Size(0, 16)
        Me.LabReadyNR4.TabIndex = 52
        Me.LabReadyNR4.Visible = False
        '
        'LabReadyNR5
        '
        Me.LabReadyNR5.AutoSize = True
        Me.LabReadyNR5.BackColor = System.Drawing.Color.White
        Me.LabReadyNR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR5.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR5.Location = New System.Drawing.Point(522, 74)
        Me.LabReadyNR5.Name = "LabReadyNR5"
        Me.LabReadyNR5.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNR5.TabIndex = 53
        Me.LabReadyNR5.Visible = False
        '
        'LabReadyNR6
        '
        Me.LabReadyNR6.AutoSize = True
        Me.LabReadyNR6.BackColor = System.Drawing.Color.White
        Me.LabReadyNR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR6.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR6.Location = New System.Drawing.Point(520, 247)
        Me.LabReadyNR6.Name = "LabReadyNR6"
        Me.LabReadyNR6.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNR6.TabIndex = 54
        Me.LabReadyNR6.Visible = False
        '
        'LabReadyNR7
        '
        Me.LabReadyNR7.AutoSize = True
        Me.LabReadyNR7.BackColor = System.Drawing.Color.White
        Me.LabReadyNR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR7.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR7.Location = New System.Drawing.Point(520, 420)
        Me.LabReadyNR7.Name = "LabReadyNR7"
        Me.LabReadyNR7.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNR7.TabIndex = 55
        Me.LabReadyNR7.Visible = False
        '
        'LabReadyNR8
        '
        Me.LabReadyNR8.AutoSize = True
        Me.LabReadyNR8.BackColor = System.Drawing.Color.White
        Me.LabReadyNR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNR8.ForeColor = System.Drawing.Color.Red
        Me.LabReadyNR8.Location = New System.Drawing.Point(522, 590)
        Me.LabReadyNR8.Name = "LabReadyNR8"
        Me.LabReadyNR8.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNR8.TabIndex = 56
        Me.LabReadyNR8.Visible = False
        '
        'LabReadyNB1
        '
        Me.LabReadyNB1.AutoSize = True
        Me.LabReadyNB1.BackColor = System.Drawing.Color.White
        Me.LabReadyNB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB1.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB1.Location = New System.Drawing.Point(9, 98)
        Me.LabReadyNB1.Name = "LabReadyNB1"
        Me.LabReadyNB1.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB1.TabIndex = 57
        Me.LabReadyNB1.Visible = False
        '
        'LabReadyNB2
        '
        Me.LabReadyNB2.AutoSize = True
        Me.LabReadyNB2.BackColor = System.Drawing.Color.White
        Me.LabReadyNB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB2.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB2.Location = New System.Drawing.Point(9, 266)
        Me.LabReadyNB2.Name = "LabReadyNB2"
        Me.LabReadyNB2.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB2.TabIndex = 58
        Me.LabReadyNB2.Visible = False
        '
        'LabReadyNB3
        '
        Me.LabReadyNB3.AutoSize = True
        Me.LabReadyNB3.BackColor = System.Drawing.Color.White
        Me.LabReadyNB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB3.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB3.Location = New System.Drawing.Point(13, 436)
        Me.LabReadyNB3.Name = "LabReadyNB3"
        Me.LabReadyNB3.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB3.TabIndex = 59
        Me.LabReadyNB3.Visible = False
        '
        'LabReadyNB4
        '
        Me.LabReadyNB4.AutoSize = True
        Me.LabReadyNB4.BackColor = System.Drawing.Color.White
        Me.LabReadyNB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB4.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB4.Location = New System.Drawing.Point(10, 602)
        Me.LabReadyNB4.Name = "LabReadyNB4"
        Me.LabReadyNB4.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB4.TabIndex = 60
        Me.LabReadyNB4.Visible = False
        '
        'LabReadyNB5
        '
        Me.LabReadyNB5.AutoSize = True
        Me.LabReadyNB5.BackColor = System.Drawing.Color.White
        Me.LabReadyNB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB5.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB5.Location = New System.Drawing.Point(522, 90)
        Me.LabReadyNB5.Name = "LabReadyNB5"
        Me.LabReadyNB5.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB5.TabIndex = 61
        Me.LabReadyNB5.Visible = False
        '
        'LabReadyNB6
        '
        Me.LabReadyNB6.AutoSize = True
        Me.LabReadyNB6.BackColor = System.Drawing.Color.White
        Me.LabReadyNB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB6.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB6.Location = New System.Drawing.Point(521, 263)
        Me.LabReadyNB6.Name = "LabReadyNB6"
        Me.LabReadyNB6.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB6.TabIndex = 62
        Me.LabReadyNB6.Visible = False
        '
        'LabReadyNB7
        '
        Me.LabReadyNB7.AutoSize = True
        Me.LabReadyNB7.BackColor = System.Drawing.Color.White
        Me.LabReadyNB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB7.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB7.Location = New System.Drawing.Point(520, 436)
        Me.LabReadyNB7.Name = "LabReadyNB7"
        Me.LabReadyNB7.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB7.TabIndex = 63
        Me.LabReadyNB7.Visible = False
        '
        'LabReadyNB8
        '
        Me.LabReadyNB8.AutoSize = True
        Me.LabReadyNB8.BackColor = System.Drawing.Color.White
        Me.LabReadyNB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabReadyNB8.ForeColor = System.Drawing.Color.Blue
        Me.LabReadyNB8.Location = New System.Drawing.Point(522, 607)
        Me.LabReadyNB8.Name = "LabReadyNB8"
        Me.LabReadyNB8.Size = New System.Drawing.Size(0, 20)
        Me.LabReadyNB8.TabIndex = 64
        Me.LabReadyNB8.Visible = False
        '
        'LabNext1
        '
        Me.LabNext1.AutoSize = True
        Me.LabNext1.BackColor = System.Drawing.Color.Yellow
        Me.LabNext1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext1.Location = New System.Drawing.Point(17, 116)
        Me.LabNext1.Name = "LabNext1"
        Me.LabNext1.Size = New System.Drawing.Size(0, 16)
        Me.LabNext1.TabIndex = 65
        Me.LabNext1.Visible = False
        '
        'LabNext2
        '
        Me.LabNext2.AutoSize = True
        Me.LabNext2.BackColor = System.Drawing.Color.Yellow
        Me.LabNext2.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext2.Location = New System.Drawing.Point(12, 283)
        Me.LabNext2.Name = "LabNext2"
        Me.LabNext2.Size = New System.Drawing.Size(0, 16)
        Me.LabNext2.TabIndex = 66
        Me.LabNext2.Visible = False
        '
        'LabNext3
        '
        Me.LabNext3.AutoSize = True
        Me.LabNext3.BackColor = System.Drawing.Color.Yellow
        Me.LabNext3.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext3.Location = New System.Drawing.Point(17, 455)
        Me.LabNext3.Name = "LabNext3"
        Me.LabNext3.Size = New System.Drawing.Size(0, 16)
        Me.LabNext3.TabIndex = 67
        Me.LabNext3.Visible = False
        '
        'LabNext4
        '
        Me.LabNext4.AutoSize = True
        Me.LabNext4.BackColor = System.Drawing.Color.Yellow
        Me.LabNext4.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext4.Location = New System.Drawing.Point(15, 619)
        Me.LabNext4.Name = "LabNext4"
        Me.LabNext4.Size = New System.Drawing.Size(0, 16)
        Me.LabNext4.TabIndex = 68
        Me.LabNext4.Visible = False
        '
        'LabNext5
        '
        Me.LabNext5.AutoSize = True
        Me.LabNext5.BackColor = System.Drawing.Color.Yellow
        Me.LabNext5.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext5.Location = New System.Drawing.Point(528, 109)
        Me.LabNext5.Name = "LabNext5"
        Me.LabNext5.Size = New System.Drawing.Size(0, 16)
        Me.LabNext5.TabIndex = 69
        Me.LabNext5.Visible = False
        '
        'LabNext6
        '
        Me.LabNext6.AutoSize = True
        Me.LabNext6.BackColor = System.Drawing.Color.Yellow
        Me.LabNext6.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext6.Location = New System.Drawing.Point(525, 281)
        Me.LabNext6.Name = "LabNext6"
        Me.LabNext6.Size = New System.Drawing.Size(0, 16)
        Me.LabNext6.TabIndex = 70
        Me.LabNext6.Visible = False
        '
        'LabNext7
        '
        Me.LabNext7.AutoSize = True
        Me.LabNext7.BackColor = System.Drawing.Color.Yellow
        Me.LabNext7.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext7.Location = New System.Drawing.Point(524, 453)
        Me.LabNext7.Name = "LabNext7"
        Me.LabNext7.Size = New System.Drawing.Size(0, 16)
        Me.LabNext7.TabIndex = 71
        Me.LabNext7.Visible = False
        '
        'LabNext8
        '
        Me.LabNext8.AutoSize = True
        Me.LabNext8.BackColor = System.Drawing.Color.Yellow
        Me.LabNext8.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNext8.Location = New System.Drawing.Point(527, 625)
        Me.LabNext8.Name = "LabNext8"
        Me.LabNext8.Size = New System.Drawing.Size(0, 16)
        Me.LabNext8.TabIndex = 72
        Me.LabNext8.Visible = False
        '
        'LabNextNR1
        '
        Me.LabNextNR1.AutoSize = True
        Me.LabNextNR1.BackColor = System.Drawing.Color.White
        Me.LabNextNR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR1.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR1.Location = New System.Drawing.Point(10, 127)
        Me.LabNextNR1.Name = "LabNextNR1"
        Me.LabNextNR1.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR1.TabIndex = 73
        Me.LabNextNR1.Visible = False
        '
        'LabNextNR2
        '
        Me.LabNextNR2.AutoSize = True
        Me.LabNextNR2.BackColor = System.Drawing.Color.White
        Me.LabNextNR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR2.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR2.Location = New System.Drawing.Point(12, 294)
        Me.LabNextNR2.Name = "LabNextNR2"
        Me.LabNextNR2.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR2.TabIndex = 74
        Me.LabNextNR2.Visible = False
        '
        'LabNextNR3
        '
        Me.LabNextNR3.AutoSize = True
        Me.LabNextNR3.BackColor = System.Drawing.Color.White
        Me.LabNextNR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR3.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR3.Location = New System.Drawing.Point(14, 467)
        Me.LabNextNR3.Name = "LabNextNR3"
        Me.LabNextNR3.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR3.TabIndex = 75
        Me.LabNextNR3.Visible = False
        '
        'LabNextNR4
        '
        Me.LabNextNR4.AutoSize = True
        Me.LabNextNR4.BackColor = System.Drawing.Color.White
        Me.LabNextNR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR4.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR4.Location = New System.Drawing.Point(16, 629)
        Me.LabNextNR4.Name = "LabNextNR4"
        Me.LabNextNR4.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR4.TabIndex = 76
        Me.LabNextNR4.Visible = False
        '
        'LabNextNR5
        '
        Me.LabNextNR5.AutoSize = True
        Me.LabNextNR5.BackColor = System.Drawing.Color.White
        Me.LabNextNR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR5.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR5.Location = New System.Drawing.Point(524, 120)
        Me.LabNextNR5.Name = "LabNextNR5"
        Me.LabNextNR5.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR5.TabIndex = 77
        Me.LabNextNR5.Visible = False
        '
        'LabNextNR6
        '
        Me.LabNextNR6.AutoSize = True
        Me.LabNextNR6.BackColor = System.Drawing.Color.White
        Me.LabNextNR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR6.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR6.Location = New System.Drawing.Point(521, 292)
        Me.LabNextNR6.Name = "LabNextNR6"
        Me.LabNextNR6.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR6.TabIndex = 78
        Me.LabNextNR6.Visible = False
        '
        'LabNextNR7
        '
        Me.LabNextNR7.AutoSize = True
        Me.LabNextNR7.BackColor = System.Drawing.Color.White
        Me.LabNextNR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR7.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR7.Location = New System.Drawing.Point(522, 464)
        Me.LabNextNR7.Name = "LabNextNR7"
        Me.LabNextNR7.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR7.TabIndex = 79
        Me.LabNextNR7.Visible = False
        '
        'LabNextNR8
        '
        Me.LabNextNR8.AutoSize = True
        Me.LabNextNR8.BackColor = System.Drawing.Color.White
        Me.LabNextNR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNR8.ForeColor = System.Drawing.Color.Red
        Me.LabNextNR8.Location = New System.Drawing.Point(520, 636)
        Me.LabNextNR8.Name = "LabNextNR8"
        Me.LabNextNR8.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNR8.TabIndex = 80
        Me.LabNextNR8.Visible = False
        '
        'LabNextNB1
        '
        Me.LabNextNB1.AutoSize = True
        Me.LabNextNB1.BackColor = System.Drawing.Color.White
        Me.LabNextNB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB1.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB1.Location = New System.Drawing.Point(14, 144)
        Me.LabNextNB1.Name = "LabNextNB1"
        Me.LabNextNB1.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB1.TabIndex = 81
        Me.LabNextNB1.Visible = False
        '
        'LabNextNB2
        '
        Me.LabNextNB2.AutoSize = True
        Me.LabNextNB2.BackColor = System.Drawing.Color.White
        Me.LabNextNB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB2.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB2.Location = New System.Drawing.Point(13, 312)
        Me.LabNextNB2.Name = "LabNextNB2"
        Me.LabNextNB2.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB2.TabIndex = 82
        Me.LabNextNB2.Visible = False
        '
        'LabNextNB3
        '
        Me.LabNextNB3.AutoSize = True
        Me.LabNextNB3.BackColor = System.Drawing.Color.White
        Me.LabNextNB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB3.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB3.Location = New System.Drawing.Point(16, 486)
        Me.LabNextNB3.Name = "LabNextNB3"
        Me.LabNextNB3.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB3.TabIndex = 83
        Me.LabNextNB3.Visible = False
        '
        'LabNextNB4
        '
        Me.LabNextNB4.AutoSize = True
        Me.LabNextNB4.BackColor = System.Drawing.Color.White
        Me.LabNextNB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB4.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB4.Location = New System.Drawing.Point(19, 650)
        Me.LabNextNB4.Name = "LabNextNB4"
        Me.LabNextNB4.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB4.TabIndex = 84
        Me.LabNextNB4.Visible = False
        '
        'LabNextNB5
        '
        Me.LabNextNB5.AutoSize = True
        Me.LabNextNB5.BackColor = System.Drawing.Color.White
        Me.LabNextNB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB5.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB5.Location = New System.Drawing.Point(530, 138)
        Me.LabNextNB5.Name = "LabNextNB5"
        Me.LabNextNB5.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB5.TabIndex = 85
        Me.LabNextNB5.Visible = False
        '
        'LabNextNB6
        '
        Me.LabNextNB6.AutoSize = True
        Me.LabNextNB6.BackColor = System.Drawing.Color.White
        Me.LabNextNB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB6.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB6.Location = New System.Drawing.Point(523, 311)
        Me.LabNextNB6.Name = "LabNextNB6"
        Me.LabNextNB6.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB6.TabIndex = 86
        Me.LabNextNB6.Visible = False
        '
        'LabNextNB7
        '
        Me.LabNextNB7.AutoSize = True
        Me.LabNextNB7.BackColor = System.Drawing.Color.White
        Me.LabNextNB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB7.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB7.Location = New System.Drawing.Point(523, 483)
        Me.LabNextNB7.Name = "LabNextNB7"
        Me.LabNextNB7.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB7.TabIndex = 87
        Me.LabNextNB7.Visible = False
        '
        'LabNextNB8
        '
        Me.LabNextNB8.AutoSize = True
        Me.LabNextNB8.BackColor = System.Drawing.Color.White
        Me.LabNextNB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNextNB8.ForeColor = System.Drawing.Color.Blue
        Me.LabNextNB8.Location = New System.Drawing.Point(523, 656)
        Me.LabNextNB8.Name = "LabNextNB8"
        Me.LabNextNB8.Size = New System.Drawing.Size(0, 20)
        Me.LabNextNB8.TabIndex = 88
        Me.LabNextNB8.Visible = False
        '
        'Ecran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 708)
        Me.Controls.Add(Me.LabNextNB8)
        Me.Controls.Add(Me.LabNextNB7)
        Me.Controls.Add(Me.LabNextNB6)
        Me.Controls.Add(Me.LabNextNB5)
        Me.Controls.Add(Me.LabNextNB4)
        Me.Controls.Add(Me.LabNextNB3)
        Me.Controls.Add(Me.LabNextNB2)
        Me.Controls.Add(Me.LabNextNB1)
        Me.Controls.Add(Me.LabNextNR8)
        Me.Controls.Add(Me.LabNextNR7)
        Me.Controls.Add(Me.LabNextNR6)
        Me.Controls.Add(Me.LabNextNR5)
        Me.Controls.Add(Me.LabNextNR4)
        Me.Controls.Add(Me.LabNextNR3)
        Me.Controls.Add(Me.LabNextNR2)
        Me.Controls.Add(Me.LabNextNR1)
        Me.Controls.Add(Me.LabNext8)
        Me.Controls.Add(Me.LabNext7)
        Me.Controls.Add(Me.LabNext6)
        Me.Controls.Add(Me.LabNext5)
        Me.Controls.Add(Me.LabNext4)
        Me.Controls.Add(Me.LabNext3)
        Me.Controls.Add(Me.LabNext2)
        Me.Controls.Add(Me.LabNext1)
        Me.Controls.Add(Me.LabReadyNB8)
        Me.Controls.Add(Me.LabReadyNB7)
        Me.Controls.Add(Me.LabReadyNB6)
        Me.Controls.Add(Me.LabReadyNB5)
        Me.Controls.Add(Me.LabReadyNB4)
        Me.Controls.Add(Me.LabReadyNB3)
        Me.Controls.Add(Me.LabReadyNB2)
        Me.Controls.Add(Me.LabReadyNB1)
        Me.Controls.Add(Me.LabReadyNR8)
        Me.Controls.Add(Me.LabReadyNR7)
        Me.Controls.Add(Me.LabReadyNR6)
        Me.Controls.Add(Me.LabReadyNR5)
        Me.Controls.Add(Me.LabReadyNR4)
        Me.Controls.Add(Me.LabReadyNR3)
        Me.Controls.Add(Me.LabReadyNR2)
        Me.Controls.Add(Me.LabReadyNR1)
        Me.Controls.Add(Me.LabReady8)
        Me.Controls.Add(Me.LabReady7)
        Me.Controls.Add(Me.LabReady6)
        Me.Controls.Add(Me.LabReady5)
        Me.Controls.Add(Me.LabReady4)
        Me.Controls.Add(Me.LabReady3)
        Me.Controls.Add(Me.LabReady2)
        Me.Controls.Add(Me.LabReady1)
        Me.Controls.Add(Me.LabCalledNB8)
        Me.Controls.Add(Me.LabCalledNB7)
        Me.Controls.Add(Me.LabCalledNB6)
        Me.Controls.Add(Me.LabCalledNB5)
        Me.Controls.Add(Me.LabCalledNB4)
        Me.Controls.Add(Me.LabCalledNB3)
        Me.Controls.Add(Me.LabCalledNB2)
        Me.Controls.Add(Me.LabCalledNB1)
        Me.Controls.Add(Me.LabCalledNR8)
        Me.Controls.Add(Me.LabCalledNR7)
        Me.Controls.Add(Me.LabCalledNR6)
        Me.Controls.Add(Me.LabCalledNR5)
        Me.Controls.Add(Me.LabCalledNR4)
        Me.Controls.Add(Me.LabCalledNR3)
        Me.Controls.Add(Me.LabCalledNR2)
        Me.Controls.Add(Me.LabCalledNR1)
        Me.Controls.Add(Me.LabCalled8)
        Me.Controls.Add(Me.LabCalled7)
        Me.Controls.Add(Me.LabCalled6)
        Me.Controls.Add(Me.LabCalled5)
        Me.Controls.Add(Me.LabCalled4)
        Me.Controls.Add(Me.LabCalled3)
        Me.Controls.Add(Me.LabCalled2)
        Me.Controls.Add(Me.LabCalled1)
        Me.Controls.Add(Me.LabCat8)
        Me.Controls.Add(Me.LabCat7)
        Me.Controls.Add(Me.LabCat6)
        Me.Controls.Add(Me.LabCat5)
        Me.Controls.Add(Me.LabCat4)
        Me.Controls.Add(Me.LabCat3)
        Me.Controls.Add(Me.LabCat2)
        Me.Controls.Add(Me.LabCat1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Ecran"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DortaTro Terminal"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
