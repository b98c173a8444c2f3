''' <summary>
''' Shows the sorted players of a two-pool sheet in numbered text boxes. On load it places the flag
''' pictures and pool labels, then reads each pool's player count from
''' strCodeDuTableauDePoulesEnCours. It fills each pool's six slots in order from tabTri64 and hides
''' the unused ones. A text box, its PictureBox and its pool label are paired by the number in their
''' control names, using the ModInit lookups. Pressing a text box highlights every entry that shares
''' its second dash-separated field, releasing the button turns them white again, and Escape or
''' ButtonPrec closes the form.
''' </summary>
Public Class FormTriTabPoules2

    ''' <summary>
    ''' Number of slot text boxes the mouse handlers scan; it matches the twelve TextBox controls
    ''' wired to them.
    ''' </summary>
    Dim TailleTab As Integer = 12

    Private Sub FormTriTabPoules2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape : Me.Close()
        End Select

    End Sub

    Private Sub FormTriTabPoules2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, j As Integer
        Dim m As Integer
        Dim p As Integer
        Dim q As Integer
        Dim tabSepare() As String
        Dim CtrlTEXT As TextBox
        Dim CtrlPICT As PictureBox
        Dim CtrlT As Control
        Dim CtrlL As Label

        If Me.ButtFermer.Width = 85 Then ModuleAffichage.AjusteAffichageForm2Tri32(Me)


        Me.ButtonPrec.Width = 30
        Me.ButtonPrec.Height = 30

        Dim decalX As Integer
        decalX = 5 ' en pixels


        Dim CtrlP As Control
        ' Each PictureBox gets a 1.5:1 box as tall as a text box. It is set decalX pixels left of
        ' the text box column, level with the text box that has the same number in its name.
        For Each CtrlP In Me.Controls
            If TypeOf CtrlP Is PictureBox Then
                CtrlP.Height = Me.TextBox1.Height
                CtrlP.Width = Me.TextBox1.Height * 1.5
                CtrlP.Left = Me.TextBox1.Left - CtrlP.Width - decalX
                CtrlP.Top = ModInit.RenvoieCtrlTEXT(ModInit.ExtrNb(CtrlP.Name), Me).Top
            End If
        Next CtrlP

        ' The first two characters are the player counts of pool 1 and pool 2. Mat has an unused
        ' index 0 so that Mat(1) and Mat(2) match the pool numbers. With TTT = 6 slots per pool, a
        ' two-character code gives 12 slots.
        i = CInt(Mid(strCodeDuTableauDePoulesEnCours, 1, 1))
        j = CInt(Mid(strCodeDuTableauDePoulesEnCours, 2, 1))
        Dim Mat() As Integer = {0, i, j}
        Dim TTT As Integer = 6
        Dim tailleTabLoc As Integer = TTT * Len(strCodeDuTableauDePoulesEnCours)
        Dim qMat As Integer = 0
        Dim cp1 As Integer = 0
        Dim cp2 As Integer = 1

        'écriture des joueurs dans les cases de la feuille de poules :
        qMat = Mat(cp1)
        ' Example with code "54": for q=1, slots 1-5 get tabTri64(1..5) and slot 6 gets filler.
        ' For q=7, slots 7-10 get tabTri64(6..9) and slots 11-12 get filler. cp2 carries on across
        ' pools, so entries are used in order.
        For q = 1 To tailleTabLoc Step TTT


            cp1 = cp1 + 1
            qMat = Mat(cp1)
            For p = q To q + qMat - 1
                ModInit.RenvoieCtrlTEXT(p, Me).Text = tabTri64(cp2)
                cp2 = cp2 + 1
            Next p
            'reste seulement les zéros
            For p = p To q + TTT - 1
                ModInit.RenvoieCtrlTEXT(p, Me).Text = "0-0-0-0-0"
                ModInit.RenvoieCtrlTEXT(p, Me).Visible = False
                ModInit.RenvoieCtrlPICT(p, Me).Visible = False
            Next p
        Next q

        'affichage des drapeaux pour les joueurs qui en ont un :
        For Each CtrlT In Me.Controls
            If TypeOf CtrlT Is PictureBox Then
                i = ModInit.ExtrNb(CtrlT.Name)

                CtrlPICT = ModInit.RenvoieCtrlPICT(i, Me)
                CtrlTEXT = ModInit.RenvoieCtrlTEXT(i, Me)
                ' Field 1 is the flag code. A flag is set only when field 0 is not blank and not
                ' "0", so filler slots lose their picture here.
                tabSepare = Split(CtrlTEXT.Text, "-")
                If UBound(tabSepare) > 0 Then
                    codP = tabSepare(1)
                    If Trim(tabSepare(0)) <> "" And Trim(tabSepare(0)) <> "0" Then
                        CtrlPICT.Image = ModInit.imgFlag(codP)
                        ' A flag image exactly 100 pixels wide is treated as no flag and stays
                        ' hidden.
                        If ModInit.imgFlag(codP).Width = 100 Then
                            CtrlPICT.Visible = False
                        Else
                            CtrlPICT.Visible = True
                        End If
                    Else
                        CtrlT.Visible = False
                    End If
                Else
                    CtrlPICT.Visible = False
                End If
            End If
        Next CtrlT

        m = 0
        ' Label m for pool m is placed level with that pool's first slot and to the left of its
        ' flag picture.
        For q = 1 To tailleTabLoc Step TTT
            m = m + 1
            CtrlTEXT = ModInit.RenvoieCtrlTEXT(q, Me)
            CtrlPICT = ModInit.RenvoieCtrlPICT(q, Me)

            CtrlL = ModInit.RenvoieCtrlLAB(m, Me)
            CtrlL.Top = CtrlTEXT.Top
            CtrlL.Left = CtrlPICT.Left - CtrlL.Width - decalX
        Next q

        Me.TextBox1.SelectionStart = 0
        Me.TextBox1.SelectionLength = 0


        Me.Show()


    End Sub

    Private Sub ButtonPrec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrec.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Stacks text boxes X to Y so each sits just under the one before, and gives all of them a 3D
    ''' border. If Y is not greater than X, nothing changes.
    ''' </summary>
    Private Sub ColleLabelsDeXàY(ByVal X As Integer, ByVal Y As Integer)
        Dim i As Integer
        Dim C1 As TextBox
        Dim C2 As TextBox
        For i = X To Y - 1
            C1 = RenvoieCtrlTEXTLoc(i)
            C2 = RenvoieCtrlTEXTLoc(i + 1)
            C2.Top = C1.Top + C1.Height
            C1.BorderStyle = BorderStyle.Fixed3D
            C2.BorderStyle = BorderStyle.Fixed3D
        Next i
    End Sub

    ''' <summary>
    ''' Linear search on the number in the control name. Returns the first matching TextBox in
    ''' Controls order, or Nothing when none matches.
    ''' </summary>
    Private Function RenvoieCtrlTEXTLoc(ByVal id As Integer) As TextBox
        Dim Ctrl As Control

        For Each Ctrl In Me.Controls
            If TypeOf Ctrl Is TextBox Then
                If ModInit.ExtrNb(Ctrl.Name) = id Then Return Ctrl
            End If
        Next Ctrl
        Return Nothing
    End Function

    Private Sub TextBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDown, TextBox2.MouseDown, TextBox3.MouseDown, TextBox4.MouseDown, TextBox5.MouseDown, TextBox6.MouseDown, TextBox7.MouseDown, TextBox8.MouseDown, TextBox9.MouseDown, TextBox10.MouseDown, TextBox11.MouseDown, TextBox12.MouseDown
        Dim i As Integer
        Dim CtrlTEXT As Control
        Dim leText As String
        Dim tabText1() As String
        Dim tabText2() As String

        ' The sender is used late-bound, and it turns aqua only if its text is not blank. Then
        ' every slot from 1 to TailleTab whose field 1 equals the clicked box's field 1 also turns
        ' aqua. Texts without a dash are never compared.
        leText = CType(sender, Object).text
        If Trim(leText) <> "" Then CType(sender, Object).backcolor = Color.Aqua
        tabText1 = Split(CType(sender, Object).text, "-")
        For i = 1 To TailleTab
            CtrlTEXT = ModInit.RenvoieCtrlTEXT(i, Me)
            leText = CtrlTEXT.Text
            tabText2 = Split(leText, "-")
            If UBound(tabText2) > 0 AndAlso UBound(tabText1) > 0 Then If tabText2(1) = tabText1(1) Then CtrlTEXT.BackColor = Color.Aqua
        Next i

    End Sub

    Private Sub TextBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseUp, TextBox2.MouseUp, TextBox3.MouseUp, TextBox4.MouseUp, TextBox5.MouseUp, TextBox6.MouseUp, TextBox7.MouseUp, TextBox8.MouseUp, TextBox9.MouseUp, TextBox10.MouseUp, TextBox11.MouseUp, TextBox12.MouseUp
        Dim i As Integer

        ' Boxes with blank text keep their colour; all others go back to white.
        For i = 1 To TailleTab
            If Trim(ModInit.RenvoieCtrlTEXT(i, Me).Text) <> "" Then ModInit.RenvoieCtrlTEXT(i, Me).BackColor = Color.White
        Next i
    End Sub


    Private Sub LabelP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelP1.Click

    End Sub

    Private Sub LabelP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelP2.Click

    End Sub
End Class
