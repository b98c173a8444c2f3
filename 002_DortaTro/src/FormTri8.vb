''' <summary>
''' Shows eight entries from tabTri64 in TextBox1 to TextBox8. LabelA1 to LabelA4 mark them in
''' pairs, and LabelA and LabelB mark them in halves of four. Load places these labels, the pictures
''' and the Labelnb labels relative to the text boxes. It then fills the boxes, colours entries
''' found in TabDesTS yellow, and sets each picture from the text after the first dash. Holding the
''' mouse on a box paints aqua every box sharing that field, and releasing restores the white and
''' yellow colours. Escape or ButtonPrec closes the form.
''' </summary>
Public Class FormTri8
    ''' <summary>
    ''' Every loop here runs from 1 to this value, matching TextBox1 to TextBox8 and their pictures.
    ''' </summary>
    Dim TailleTab As Integer = 8

    Private Sub FormTri8_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Is = Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub FormTri8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DecalLeft As Integer = 40
        Dim DecalLeft2 As Integer = 10
        Dim DecalImage As Integer = 5
 
        Me.Text = NomCat

        If ButtFermer.Width = 85 Then
           AjusteAffichageForm2Tri32(Me)
        End If

        ButtonPrec.Width = 30
        ButtonPrec.Height = 30

        'Ajuste la hauteur, position des champs et du sep
        Dim H1 As Integer = TextBox2.Top + TextBox2.Height - TextBox1.Top

        ' H1 spans from the top of TextBox1 to the bottom of TextBox2, so the separator covers
        ' exactly that pair; e.g. tops 10 and 40 with height 20 give 40 + 20 - 10 = 50.
        LabelA1.Height = H1
        LabelA1.Top = TextBox1.Top
        LabelA1.Left = TextBox1.Left + TextBox1.Width + DecalLeft2

        Dim H2 As Integer = TextBox4.Top + TextBox4.Height - TextBox3.Top

        LabelA2.Height = H2
        LabelA2.Top = TextBox3.Top
        LabelA2.Left = TextBox1.Left + TextBox1.Width + DecalLeft2

        Dim H3 As Integer = TextBox6.Top + TextBox6.Height - TextBox5.Top

        LabelA3.Height = H3
        LabelA3.Top = TextBox5.Top
        LabelA3.Left = TextBox1.Left + TextBox1.Width + DecalLeft2

        Dim H4 As Integer = TextBox8.Top + TextBox8.Height - TextBox7.Top

        LabelA4.Height = H4
        LabelA4.Top = TextBox7.Top
        LabelA4.Left = TextBox1.Left + TextBox1.Width + DecalLeft2

        Dim H As Integer = TextBox4.Top + TextBox4.Height - TextBox1.Top

        LabelA.Height = H
        LabelA.Top = TextBox1.Top
        ' LabelA and LabelB sit DecalLeft to the right of LabelA1, so they depend on LabelA1
        ' having been placed first; they span boxes 1 to 4 and 5 to 8.
        LabelA.Left = LabelA1.Left + LabelA1.Width + DecalLeft

        Dim H25 As Integer = TextBox8.Top + TextBox8.Height - TextBox5.Top

        LabelB.Height = H25
        LabelB.Top = TextBox5.Top
        LabelB.Left = LabelA1.Left + LabelA1.Width + DecalLeft

        Dim c As Control

        For Each c In Me.Controls

            If TypeOf (c) Is PictureBox Then
                c.Height = TextBox1.Height
                c.Left = TextBox1.Left - c.Width - DecalImage
                ' Each picture takes the Top of the control RenvoieCtrlTEXT gives for ExtrNb of
                ' the picture's name, and sits DecalImage pixels left of TextBox1.
                c.Top = RenvoieCtrlTEXT(ExtrNb(c.Name), Me).Top  'pour aligner image picture
            End If
        Next

        For Each c In Me.Controls
            If TypeOf (c) Is Label And Mid(c.Name, 1, 7) = "Labelnb" Then
                c.Height = TextBox1.Height
                ' These labels are placed left of PictureBox1, so this loop must run after the
                ' picture loop has moved it.
                c.Left = PictureBox1.Left - c.Width - DecalImage
                c.Top = RenvoieCtrlTEXT(ExtrNb(c.Name), Me).Top  'pour aligner num du nom
            End If
        Next
   
        Dim i As Integer

        'Affiche le code CP pour les finalisées Tiercé
        For i = 1 To TailleTab
            RenvoieCtrlTEXT(i, Me).Text = tabTri64(i)
            If bool_Str_Est_Dans_Tab(TabDesTS, tabTri64(i)) = True Then RenvoieCtrlTEXT(i, Me).BackColor = Color.Yellow
        Next

        For i = 1 To TailleTab
            Dim tabTemp() As String = Split(RenvoieCtrlTEXT(i, Me).Text, "-")
            ' Only text with a dash has a second field; without one, the picture for that slot is
            ' hidden.
            If UBound((tabTemp)) > 0 Then
                'Affiche l'image du pays CP
                codP = tabTemp(1)
                If Trim(codP) <> "" Then
                    Dim Ctrl As PictureBox = RenvoieCtrlPICT(i, Me)
                    Ctrl.Image = imgFlag(codP)
                    ' A flag image exactly 100 pixels wide keeps the picture hidden; any other
                    ' width shows it.
                    If imgFlag(codP).Width = 100 Then
                        Ctrl.Visible = False
                    Else
                        Ctrl.Visible = True
                    End If
                Else
                    RenvoieCtrlPICT(i, Me).Visible = False
                End If
            Else
                RenvoieCtrlPICT(i, Me).Visible = False
            End If

        Next

        ButtFermer.Text = TabLangCur(5) 'Fermer
        ' Replaces the NomCat title set at the start of Load.
        Me.Text = TabLangCur(11) & " = " & strTypeDeTri
        Me.Show()
        ' The selection is cleared after Show so TextBox1 opens with nothing selected.
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 0
    End Sub

    Private Sub TextBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDown, TextBox2.MouseDown, TextBox3.MouseDown, TextBox4.MouseDown, TextBox5.MouseDown, TextBox6.MouseDown, TextBox7.MouseDown, TextBox8.MouseDown
        Dim Txt As String = sender.text()
        If Trim(Txt) <> "" Then sender.backcolor = Color.Aqua
        Dim tabT() As String = Split(sender.text(), "-")
        For i As Integer = 1 To TailleTab
            Dim c As Control = RenvoieCtrlTEXT(i, Me)
            Dim Tab() As String = Split(c.Text, "-")
            ' Field 1 is the text after the first dash. E.g. pressing on "A-FR" turns aqua every
            ' box whose second field is "FR", including the pressed one. Boxes without a dash are
            ' skipped.
            If UBound((Tab)) > 0 AndAlso UBound((tabT)) > 0 Then
                If Tab(1) = tabT(1) Then
                    c.BackColor = Color.Aqua
                End If
            End If
        Next
    End Sub

    Private Sub TextBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseUp, TextBox2.MouseUp, TextBox3.MouseUp, TextBox4.MouseUp, TextBox5.MouseUp, TextBox6.MouseUp, TextBox7.MouseUp, TextBox8.MouseUp
        For i As Integer = 1 To TailleTab
            ' Blank boxes keep their colour. Non-blank boxes go back to white, then members of
            ' TabDesTS turn yellow again, undoing the aqua set on MouseDown.
            If Trim(RenvoieCtrlTEXT(i, Me).Text) <> "" Then RenvoieCtrlTEXT(i, Me).BackColor = Color.White
            If bool_Str_Est_Dans_Tab(TabDesTS, RenvoieCtrlTEXT(i, Me).Text()) = True Then
                RenvoieCtrlTEXT(i, Me).BackColor = Color.Yellow
            End If
        Next

    End Sub

    Private Sub ButtonPrec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrec.Click
        Me.Close()
    End Sub

End Class
