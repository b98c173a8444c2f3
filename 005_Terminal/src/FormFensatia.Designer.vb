<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFensatia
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P1 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P1 = New System.Windows.Forms.Label()
        Me.Lab_Tap_1 = New System.Windows.Forms.Label()
        Me.Lab_Cat_1 = New System.Windows.Forms.Label()
        Me.Lab_NomB_1 = New System.Windows.Forms.Label()
        Me.Lab_NomR_1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P2 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P2 = New System.Windows.Forms.Label()
        Me.Lab_Cat_2 = New System.Windows.Forms.Label()
        Me.Lab_Tap_2 = New System.Windows.Forms.Label()
        Me.Lab_NomB_2 = New System.Windows.Forms.Label()
        Me.Lab_NomR_2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P3 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P3 = New System.Windows.Forms.Label()
        Me.Lab_Cat_3 = New System.Windows.Forms.Label()
        Me.Lab_Tap_3 = New System.Windows.Forms.Label()
        Me.Lab_NomB_3 = New System.Windows.Forms.Label()
        Me.Lab_NomR_3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P4 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P4 = New System.Windows.Forms.Label()
        Me.Lab_Cat_4 = New System.Windows.Forms.Label()
        Me.Lab_Tap_4 = New System.Windows.Forms.Label()
        Me.Lab_NomB_4 = New System.Windows.Forms.Label()
        Me.Lab_NomR_4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P5 = New System.Windows.Forms.Label()
        Me.Lab_Cat_5 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P5 = New System.Windows.Forms.Label()
        Me.Lab_Tap_5 = New System.Windows.Forms.Label()
        Me.Lab_NomB_5 = New System.Windows.Forms.Label()
        Me.Lab_NomR_5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P6 = New System.Windows.Forms.Label()
        Me.Lab_Cat_6 = New System.Windows.Forms.Label()
        Me.Lab_Tap_6 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P6 = New System.Windows.Forms.Label()
        Me.Lab_NomB_6 = New System.Windows.Forms.Label()
        Me.Lab_NomR_6 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P7 = New System.Windows.Forms.Label()
        Me.Lab_Cat_7 = New System.Windows.Forms.Label()
        Me.Lab_Tap_7 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P7 = New System.Windows.Forms.Label()
        Me.Lab_NomB_7 = New System.Windows.Forms.Label()
        Me.Lab_NomR_7 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Lab_NomB_P8 = New System.Windows.Forms.Label()
        Me.Lab_Cat_8 = New System.Windows.Forms.Label()
        Me.Lab_Tap_8 = New System.Windows.Forms.Label()
        Me.Lab_NomR_P8 = New System.Windows.Forms.Label()
        Me.Lab_NomB_8 = New System.Windows.Forms.Label()
        Me.Lab_NomR_8 = New System.Windows.Forms.Label()
        Me.But_Quit = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Lab_NomB_P1)
        Me.Panel1.Controls.Add(Me.Lab_NomR_P1)
        Me.Panel1.Controls.Add(Me.Lab_Tap_1)
        Me.Panel1.Controls.Add(Me.Lab_Cat_1)
        Me.Panel1.Controls.Add(Me.Lab_NomB_1)
        Me.Panel1.Controls.Add(Me.Lab_NomR_1)
        Me.Panel1.Location = New System.Drawing.Point(8, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1438, 94)
        Me.Panel1.TabIndex = 2
        '
        'Lab_NomB_P1
        '
        Me.Lab_NomB_P1.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P1.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P1.Name = "Lab_NomB_P1"
        Me.Lab_NomB_P1.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P1.TabIndex = 7
        Me.Lab_NomB_P1.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_P1
        '
        Me.Lab_NomR_P1.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P1.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P1.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P1.Name = "Lab_NomR_P1"
        Me.Lab_NomR_P1.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P1.TabIndex = 6
        Me.Lab_NomR_P1.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Tap_1
        '
        Me.Lab_Tap_1.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_1.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_1.Name = "Lab_Tap_1"
        Me.Lab_Tap_1.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_1.TabIndex = 4
        Me.Lab_Tap_1.Text = "TAPIS 1"
        Me.Lab_Tap_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Cat_1
        '
        Me.Lab_Cat_1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_1.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_1.Name = "Lab_Cat_1"
        Me.Lab_Cat_1.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_1.TabIndex = 5
        Me.Lab_Cat_1.Text = "CAT M - 62 KG"
        Me.Lab_Cat_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomB_1
        '
        Me.Lab_NomB_1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_1.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_1.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_1.Name = "Lab_NomB_1"
        Me.Lab_NomB_1.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_1.TabIndex = 2
        Me.Lab_NomB_1.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_1
        '
        Me.Lab_NomR_1.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_1.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_1.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_1.Name = "Lab_NomR_1"
        Me.Lab_NomR_1.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_1.TabIndex = 3
        Me.Lab_NomR_1.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Lab_NomB_P2)
        Me.Panel2.Controls.Add(Me.Lab_NomR_P2)
        Me.Panel2.Controls.Add(Me.Lab_Cat_2)
        Me.Panel2.Controls.Add(Me.Lab_Tap_2)
        Me.Panel2.Controls.Add(Me.Lab_NomB_2)
        Me.Panel2.Controls.Add(Me.Lab_NomR_2)
        Me.Panel2.Location = New System.Drawing.Point(8, 122)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1438, 94)
        Me.Panel2.TabIndex = 3
        '
        'Lab_NomB_P2
        '
        Me.Lab_NomB_P2.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P2.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P2.Name = "Lab_NomB_P2"
        Me.Lab_NomB_P2.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P2.TabIndex = 7
        Me.Lab_NomB_P2.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_P2
        '
        Me.Lab_NomR_P2.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P2.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P2.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P2.Name = "Lab_NomR_P2"
        Me.Lab_NomR_P2.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P2.TabIndex = 6
        Me.Lab_NomR_P2.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Cat_2
        '
        Me.Lab_Cat_2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_2.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_2.Name = "Lab_Cat_2"
        Me.Lab_Cat_2.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_2.TabIndex = 4
        Me.Lab_Cat_2.Text = "CAT M - 62 KG"
        Me.Lab_Cat_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Tap_2
        '
        Me.Lab_Tap_2.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_2.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_2.Name = "Lab_Tap_2"
        Me.Lab_Tap_2.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_2.TabIndex = 5
        Me.Lab_Tap_2.Text = "TAPIS 2"
        Me.Lab_Tap_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomB_2
        '
        Me.Lab_NomB_2.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_2.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_2.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_2.Name = "Lab_NomB_2"
        Me.Lab_NomB_2.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_2.TabIndex = 2
        Me.Lab_NomB_2.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_2
        '
        Me.Lab_NomR_2.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_2.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_2.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_2.Name = "Lab_NomR_2"
        Me.Lab_NomR_2.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_2.TabIndex = 3
        Me.Lab_NomR_2.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Lab_NomB_P3)
        Me.Panel3.Controls.Add(Me.Lab_NomR_P3)
        Me.Panel3.Controls.Add(Me.Lab_Cat_3)
        Me.Panel3.Controls.Add(Me.Lab_Tap_3)
        Me.Panel3.Controls.Add(Me.Lab_NomB_3)
        Me.Panel3.Controls.Add(Me.Lab_NomR_3)
        Me.Panel3.Location = New System.Drawing.Point(8, 222)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1438, 94)
        Me.Panel3.TabIndex = 4
        '
        'Lab_NomB_P3
        '
        Me.Lab_NomB_P3.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P3.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P3.Name = "Lab_NomB_P3"
        Me.Lab_NomB_P3.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P3.TabIndex = 7
        Me.Lab_NomB_P3.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_P3
        '
        Me.Lab_NomR_P3.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P3.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P3.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P3.Name = "Lab_NomR_P3"
        Me.Lab_NomR_P3.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P3.TabIndex = 6
        Me.Lab_NomR_P3.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Cat_3
        '
        Me.Lab_Cat_3.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_3.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_3.Name = "Lab_Cat_3"
        Me.Lab_Cat_3.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_3.TabIndex = 4
        Me.Lab_Cat_3.Text = "CAT M - 62 KG"
        Me.Lab_Cat_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Tap_3
        '
        Me.Lab_Tap_3.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_3.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_3.Name = "Lab_Tap_3"
        Me.Lab_Tap_3.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_3.TabIndex = 5
        Me.Lab_Tap_3.Text = "TAPIS 3"
        Me.Lab_Tap_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomB_3
        '
        Me.Lab_NomB_3.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_3.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_3.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_3.Name = "Lab_NomB_3"
        Me.Lab_NomB_3.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_3.TabIndex = 2
        Me.Lab_NomB_3.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_3
        '
        Me.Lab_NomR_3.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_3.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_3.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_3.Name = "Lab_NomR_3"
        Me.Lab_NomR_3.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_3.TabIndex = 3
        Me.Lab_NomR_3.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Lab_NomB_P4)
        Me.Panel4.Controls.Add(Me.Lab_NomR_P4)
        Me.Panel4.Controls.Add(Me.Lab_Cat_4)
        Me.Panel4.Controls.Add(Me.Lab_Tap_4)
        Me.Panel4.Controls.Add(Me.Lab_NomB_4)
        Me.Panel4.Controls.Add(Me.Lab_NomR_4)
        Me.Panel4.Location = New System.Drawing.Point(8, 322)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1438, 94)
        Me.Panel4.TabIndex = 5
        '
        'Lab_NomB_P4
        '
        Me.Lab_NomB_P4.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P4.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P4.Name = "Lab_NomB_P4"
        Me.Lab_NomB_P4.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P4.TabIndex = 7
        Me.Lab_NomB_P4.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_P4
        '
        Me.Lab_NomR_P4.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P4.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P4.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P4.Name = "Lab_NomR_P4"
        Me.Lab_NomR_P4.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P4.TabIndex = 6
        Me.Lab_NomR_P4.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Cat_4
        '
        Me.Lab_Cat_4.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_4.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_4.Name = "Lab_Cat_4"
        Me.Lab_Cat_4.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_4.TabIndex = 4
        Me.Lab_Cat_4.Text = "CAT M - 62 KG"
        Me.Lab_Cat_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Tap_4
        '
        Me.Lab_Tap_4.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_4.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_4.Name = "Lab_Tap_4"
        Me.Lab_Tap_4.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_4.TabIndex = 5
        Me.Lab_Tap_4.Text = "TAPIS 4"
        Me.Lab_Tap_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomB_4
        '
        Me.Lab_NomB_4.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_4.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_4.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_4.Name = "Lab_NomB_4"
        Me.Lab_NomB_4.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_4.TabIndex = 2
        Me.Lab_NomB_4.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_4
        '
        Me.Lab_NomR_4.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_4.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_4.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_4.Name = "Lab_NomR_4"
        Me.Lab_NomR_4.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_4.TabIndex = 3
        Me.Lab_NomR_4.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Lab_NomB_P5)
        Me.Panel5.Controls.Add(Me.Lab_Cat_5)
        Me.Panel5.Controls.Add(Me.Lab_NomR_P5)
        Me.Panel5.Controls.Add(Me.Lab_Tap_5)
        Me.Panel5.Controls.Add(Me.Lab_NomB_5)
        Me.Panel5.Controls.Add(Me.Lab_NomR_5)
        Me.Panel5.Location = New System.Drawing.Point(8, 422)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1438, 94)
        Me.Panel5.TabIndex = 6
        '
        'Lab_NomB_P5
        '
        Me.Lab_NomB_P5.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P5.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P5.Name = "Lab_NomB_P5"
        Me.Lab_NomB_P5.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P5.TabIndex = 7
        Me.Lab_NomB_P5.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Cat_5
        '
        Me.Lab_Cat_5.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_5.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_5.Name = "Lab_Cat_5"
        Me.Lab_Cat_5.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_5.TabIndex = 4
        Me.Lab_Cat_5.Text = "CAT DUO Mixte"
        Me.Lab_Cat_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomR_P5
        '
        Me.Lab_NomR_P5.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P5.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P5.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P5.Name = "Lab_NomR_P5"
        Me.Lab_NomR_P5.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P5.TabIndex = 6
        Me.Lab_NomR_P5.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Tap_5
        '
        Me.Lab_Tap_5.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_5.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_5.Name = "Lab_Tap_5"
        Me.Lab_Tap_5.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_5.TabIndex = 5
        Me.Lab_Tap_5.Text = "TAPIS 5"
        Me.Lab_Tap_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomB_5
        '
        Me.Lab_NomB_5.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_5.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_5.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_5.Name = "Lab_NomB_5"
        Me.Lab_NomB_5.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_5.TabIndex = 2
        Me.Lab_NomB_5.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_5
        '
        Me.Lab_NomR_5.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_5.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_5.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_5.Name = "Lab_NomR_5"
        Me.Lab_NomR_5.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_5.TabIndex = 3
        Me.Lab_NomR_5.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Lab_NomB_P6)
        Me.Panel6.Controls.Add(Me.Lab_Cat_6)
        Me.Panel6.Controls.Add(Me.Lab_Tap_6)
        Me.Panel6.Controls.Add(Me.Lab_NomR_P6)
        Me.Panel6.Controls.Add(Me.Lab_NomB_6)
        Me.Panel6.Controls.Add(Me.Lab_NomR_6)
        Me.Panel6.Location = New System.Drawing.Point(8, 522)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1438, 94)
        Me.Panel6.TabIndex = 7
        '
        'Lab_NomB_P6
        '
        Me.Lab_NomB_P6.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P6.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P6.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P6.Name = "Lab_NomB_P6"
        Me.Lab_NomB_P6.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P6.TabIndex = 7
        Me.Lab_NomB_P6.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Cat_6
        '
        Me.Lab_Cat_6.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_6.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_6.Name = "Lab_Cat_6"
        Me.Lab_Cat_6.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_6.TabIndex = 4
        Me.Lab_Cat_6.Text = "CAT M - 62 KG"
        Me.Lab_Cat_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Tap_6
        '
        Me.Lab_Tap_6.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_6.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_6.Name = "Lab_Tap_6"
        Me.Lab_Tap_6.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_6.TabIndex = 5
        Me.Lab_Tap_6.Text = "TAPIS 6"
        Me.Lab_Tap_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomR_P6
        '
        Me.Lab_NomR_P6.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P6.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P6.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P6.Name = "Lab_NomR_P6"
        Me.Lab_NomR_P6.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P6.TabIndex = 6
        Me.Lab_NomR_P6.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomB_6
        '
        Me.Lab_NomB_6.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_6.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_6.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_6.Name = "Lab_NomB_6"
        Me.Lab_NomB_6.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_6.TabIndex = 2
        Me.Lab_NomB_6.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_6
        '
        Me.Lab_NomR_6.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_6.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_6.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_6.Name = "Lab_NomR_6"
        Me.Lab_NomR_6.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_6.TabIndex = 3
        Me.Lab_NomR_6.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Lab_NomB_P7)
        Me.Panel7.Controls.Add(Me.Lab_Cat_7)
        Me.Panel7.Controls.Add(Me.Lab_Tap_7)
        Me.Panel7.Controls.Add(Me.Lab_NomR_P7)
        Me.Panel7.Controls.Add(Me.Lab_NomB_7)
        Me.Panel7.Controls.Add(Me.Lab_NomR_7)
        Me.Panel7.Location = New System.Drawing.Point(8, 622)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1438, 94)
        Me.Panel7.TabIndex = 8
        '
        'Lab_NomB_P7
        '
        Me.Lab_NomB_P7.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P7.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P7.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P7.Name = "Lab_NomB_P7"
        Me.Lab_NomB_P7.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P7.TabIndex = 7
        Me.Lab_NomB_P7.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Cat_7
        '
        Me.Lab_Cat_7.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_7.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_7.Name = "Lab_Cat_7"
        Me.Lab_Cat_7.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_7.TabIndex = 4
        Me.Lab_Cat_7.Text = "CAT M - 62 KG"
        Me.Lab_Cat_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Tap_7
        '
        Me.Lab_Tap_7.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_7.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_7.Name = "Lab_Tap_7"
        Me.Lab_Tap_7.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_7.TabIndex = 5
        Me.Lab_Tap_7.Text = "TAPIS 7"
        Me.Lab_Tap_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomR_P7
        '
        Me.Lab_NomR_P7.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P7.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P7.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P7.Name = "Lab_NomR_P7"
        Me.Lab_NomR_P7.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P7.TabIndex = 6
        Me.Lab_NomR_P7.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomB_7
        '
        Me.Lab_NomB_7.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_7.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_7.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_7.Name = "Lab_NomB_7"
        Me.Lab_NomB_7.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_7.TabIndex = 2
        Me.Lab_NomB_7.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_7
        '
        Me.Lab_NomR_7.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_7.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_7.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_7.Name = "Lab_NomR_7"
        Me.Lab_NomR_7.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_7.TabIndex = 3
        Me.Lab_NomR_7.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Lab_NomB_P8)
        Me.Panel8.Controls.Add(Me.Lab_Cat_8)
        Me.Panel8.Controls.Add(Me.Lab_Tap_8)
        Me.Panel8.Controls.Add(Me.Lab_NomR_P8)
        Me.Panel8.Controls.Add(Me.Lab_NomB_8)
        Me.Panel8.Controls.Add(Me.Lab_NomR_8)
        Me.Panel8.Location = New System.Drawing.Point(8, 722)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1438, 94)
        Me.Panel8.TabIndex = 9
        '
        'Lab_NomB_P8
        '
        Me.Lab_NomB_P8.BackColor = System.Drawing.Color.Black
        Me.Lab_NomB_P8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_P8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_P8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_P8.Location = New System.Drawing.Point(1112, 45)
        Me.Lab_NomB_P8.Name = "Lab_NomB_P8"
        Me.Lab_NomB_P8.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomB_P8.TabIndex = 7
        Me.Lab_NomB_P8.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_P8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Cat_8
        '
        Me.Lab_Cat_8.BackColor = System.Drawing.Color.NavajoWhite
        Me.Lab_Cat_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Cat_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Cat_8.Location = New System.Drawing.Point(9, 6)
        Me.Lab_Cat_8.Name = "Lab_Cat_8"
        Me.Lab_Cat_8.Size = New System.Drawing.Size(270, 79)
        Me.Lab_Cat_8.TabIndex = 4
        Me.Lab_Cat_8.Text = "CAT M - 62 KG"
        Me.Lab_Cat_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Tap_8
        '
        Me.Lab_Tap_8.BackColor = System.Drawing.Color.PaleGreen
        Me.Lab_Tap_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Tap_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Tap_8.Location = New System.Drawing.Point(905, 6)
        Me.Lab_Tap_8.Name = "Lab_Tap_8"
        Me.Lab_Tap_8.Size = New System.Drawing.Size(206, 79)
        Me.Lab_Tap_8.TabIndex = 5
        Me.Lab_Tap_8.Text = "TAPIS 8"
        Me.Lab_Tap_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_NomR_P8
        '
        Me.Lab_NomR_P8.BackColor = System.Drawing.Color.Black
        Me.Lab_NomR_P8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_P8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_P8.ForeColor = System.Drawing.Color.Red
        Me.Lab_NomR_P8.Location = New System.Drawing.Point(1112, 6)
        Me.Lab_NomR_P8.Name = "Lab_NomR_P8"
        Me.Lab_NomR_P8.Size = New System.Drawing.Size(319, 40)
        Me.Lab_NomR_P8.TabIndex = 6
        Me.Lab_NomR_P8.Text = "NOM DU COMBATTANT        ..."
        Me.Lab_NomR_P8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomB_8
        '
        Me.Lab_NomB_8.BackColor = System.Drawing.Color.DodgerBlue
        Me.Lab_NomB_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomB_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomB_8.ForeColor = System.Drawing.Color.White
        Me.Lab_NomB_8.Location = New System.Drawing.Point(276, 45)
        Me.Lab_NomB_8.Name = "Lab_NomB_8"
        Me.Lab_NomB_8.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomB_8.TabIndex = 2
        Me.Lab_NomB_8.Text = "NOM DU COMBATTANT"
        Me.Lab_NomB_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_NomR_8
        '
        Me.Lab_NomR_8.BackColor = System.Drawing.Color.Red
        Me.Lab_NomR_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_NomR_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NomR_8.ForeColor = System.Drawing.Color.White
        Me.Lab_NomR_8.Location = New System.Drawing.Point(276, 6)
        Me.Lab_NomR_8.Name = "Lab_NomR_8"
        Me.Lab_NomR_8.Size = New System.Drawing.Size(630, 40)
        Me.Lab_NomR_8.TabIndex = 3
        Me.Lab_NomR_8.Text = "NOM DU COMBATTANT"
        Me.Lab_NomR_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'But_Quit
        '
        Me.But_Quit.BackColor = System.Drawing.Color.Black
        Me.But_Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_Quit.ForeColor = System.Drawing.Color.White
        Me.But_Quit.Location = New System.Drawing.Point(736, 2)
        Me.But_Quit.Name = "But_Quit"
        Me.But_Quit.Size = New System.Drawing.Size(75, 23)
        Me.But_Quit.TabIndex = 10
        Me.But_Quit.Text = "Quit"
        Me.But_Quit.UseVisualStyleBackColor = False
        '
        'FormFensatia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1546, 840)
        Me.ControlBox = False
        Me.Controls.Add(Me.But_Quit)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FormFensatia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Lab_Tap_1 As System.Windows.Forms.Label
    Friend WithEvents Lab_Cat_1 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_1 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Lab_Cat_2 As System.Windows.Forms.Label
    Friend WithEvents Lab_Tap_2 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_2 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Lab_Cat_3 As System.Windows.Forms.Label
    Friend WithEvents Lab_Tap_3 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_3 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Lab_Cat_4 As System.Windows.Forms.Label
    Friend WithEvents Lab_Tap_4 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_4 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_4 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Lab_Cat_5 As System.Windows.Forms.Label
    Friend WithEvents Lab_Tap_5 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_5 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_5 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Lab_Cat_7 As System.Windows.Forms.Label
    Friend WithEvents Lab_Tap_7 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_7 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_7 As System.Windows.Forms.Label
    Friend WithEvents Lab_Cat_6 As System.Windows.Forms.Label
    Friend WithEvents Lab_Tap_6 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_6 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_6 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Lab_Cat_8 As System.Windows.Forms.Label
    Friend WithEvents Lab_Tap_8 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_8 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_8 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P1 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P1 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P2 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P2 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P3 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P3 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P4 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P4 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P5 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P5 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P6 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P6 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P7 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P7 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomB_P8 As System.Windows.Forms.Label
    Friend WithEvents Lab_NomR_P8 As System.Windows.Forms.Label
    Friend WithEvents But_Quit As System.Windows.Forms.Button
End Class
