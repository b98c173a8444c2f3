''' <summary>
''' Edits the newaza settings kept in shared globals. Load copies the team/individual mode, the
''' colour of the ne-waza fighter, the fight length and two other timing values into the controls,
''' and takes the captions from TabLangCur. ButtonOK_Click reads the controls back, checks the
''' numbers, updates the globals and stores each setting in the registry under MonRegistre. The two
''' checkboxes are kept as a pair with exactly one checked, and the fight length is either one of
''' six preset radios or a custom value typed into TextBox1.
''' </summary>
Public Class FormOptionsNewaza

    Private Sub FormOptionsNewaza_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If b_Equipe = True Then
            CheckBox_Equipe.CheckState = CheckState.Checked
            CheckBox_Individuel.CheckState = CheckState.Unchecked
        Else
            CheckBox_Equipe.CheckState = CheckState.Unchecked
            CheckBox_Individuel.CheckState = CheckState.Checked
        End If
        CheckBox_Equipe.Text = TabLangCur(327)
        CheckBox_Individuel.Text = TabLangCur(326)


        If CombattantNeWazaBleu = True Then
            RadioButtonBleu.Checked = True
            RadioButtonBlanc.Checked = False
        Else
            RadioButtonBleu.Checked = False
            RadioButtonBlanc.Checked = True
        End If
        RadioButtonBleu.Text = TabLangCur(163)
        RadioButtonBlanc.Text = TabLangCur(126)
        LabTempsCombat.Text = TabLangCur(180)
        RadioButton1.Text = TabLangCur(185)

        Label1.Text = TabLangCur(182)
        Label2.Text = TabLangCur(182)
        Label3.Text = TabLangCur(182)
        Label4.Text = TabLangCur(182)
        Label5.Text = TabLangCur(182)

        TextBoxMédic.Text = Val(NewazaTpsMédic)
        TextBoxValIppon.Text = Val(NewazaValDuIppon)

        RadioButtonAutre.Text = TabLangCur(184)

        ' Only 90, 120, 180, 240, 300 and 360 seconds map to preset radios. Any other stored
        ' length, such as 150, selects RadioButtonAutre and is shown in TextBox1.
        If NewazaTpsCombat = 90 Then
            RadioButton1.Checked = True
        ElseIf NewazaTpsCombat = 120 Then
            RadioButton2.Checked = True
        ElseIf NewazaTpsCombat = 180 Then
            RadioButton3.Checked = True
        ElseIf NewazaTpsCombat = 240 Then
            RadioButton4.Checked = True
        ElseIf NewazaTpsCombat = 300 Then
            RadioButton5.Checked = True
        ElseIf NewazaTpsCombat = 360 Then
            RadioButton6.Checked = True
        Else
            TextBox1.Enabled = True
            RadioButtonAutre.Checked = True
            TextBox1.Text = NewazaTpsCombat
        End If
    End Sub
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim j As Integer

        ' Team mode also sets gTab(8): "2" for team and "1" for individual. The registry stores
        ' "O" or "N".
        If CheckBox_Equipe.CheckState = CheckState.Checked Then
            My.Computer.Registry.SetValue(MonRegistre, "Equipe_NW", "O", Microsoft.Win32.RegistryValueKind.String)
            b_Equipe = True
            b_Equipe_NW = True
            gTab(8) = "2"
        Else
            My.Computer.Registry.SetValue(MonRegistre, "Equipe_NW", "N", Microsoft.Win32.RegistryValueKind.String)
            b_Equipe = False
            b_Equipe_NW = False
            gTab(8) = "1"
        End If

        If RadioButton1.Checked = True Then
            NewazaTpsCombat = 90
        ElseIf RadioButton2.Checked = True Then
            NewazaTpsCombat = 120
        ElseIf RadioButton3.Checked = True Then
            NewazaTpsCombat = 180
        ElseIf RadioButton4.Checked = True Then
            NewazaTpsCombat = 240
        ElseIf RadioButton5.Checked = True Then
            NewazaTpsCombat = 300
        ElseIf RadioButton6.Checked = True Then
            NewazaTpsCombat = 360
        ElseIf RadioButtonAutre.Checked = True Then
            ' Val reads the leading number of the text, so "45s" gives 45. A value outside 1 to
            ' 1000, such as "0", empty text or "2000", resets both the box and the setting to 300.
            j = CInt(Val(TextBox1.Text))
            If j >= 1 And j <= 1000 Then
                NewazaTpsCombat = CInt(Val(TextBox1.Text))
            Else
                TextBox1.Text = "300"
                NewazaTpsCombat = 300
            End If
        End If

        ' Empty or non-numeric text gives Val of 0, so the medical time falls back to "300". The
        ' text is then saved exactly as shown.
        If Val(TextBoxMédic.Text) = 0 Then TextBoxMédic.Text = "300"
        NewazaTpsMédic = CInt(Val(TextBoxMédic.Text))
        My.Computer.Registry.SetValue(MonRegistre, "NewazaTpsMédic", TextBoxMédic.Text, Microsoft.Win32.RegistryValueKind.String)
        ' Only the exact text "0" is replaced by "30". Any other text is passed through Val as it
        ' is.
        If TextBoxValIppon.Text = "0" Then TextBoxValIppon.Text = "30"
        NewazaValDuIppon = CInt(Val(TextBoxValIppon.Text))
        My.Computer.Registry.SetValue(MonRegistre, "NewazaValDuIppon", TextBoxValIppon.Text, Microsoft.Win32.RegistryValueKind.String)

        ' The fight length is saved after the radio checks. If no radio is checked, the earlier
        ' NewazaTpsCombat value is kept and written.
        My.Computer.Registry.SetValue(MonRegistre, "NewazaTpsCombat", CStr(NewazaTpsCombat), Microsoft.Win32.RegistryValueKind.String)
        If RadioButtonBleu.Checked = True Then
            My.Computer.Registry.SetValue(MonRegistre, "CombattantNeWazaBleu", "bleu", Microsoft.Win32.RegistryValueKind.String)
            CombattantNeWazaBleu = True
        Else
            My.Computer.Registry.SetValue(MonRegistre, "CombattantNeWazaBleu", "blanc", Microsoft.Win32.RegistryValueKind.String)
            CombattantNeWazaBleu = False
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler runs on both checking and unchecking RadioButtonAutre, and it only enables
    ''' TextBox1. Once enabled, the box stays enabled.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAutre.CheckedChanged
        TextBox1.Enabled = True
    End Sub

    Private Sub Picture_Team3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Team3.Click
        Form_Team.ShowDialog()
    End Sub

    ''' <summary>
    ''' The handler decides from the other box rather than from the clicked one. If Individuel was
    ''' checked, Equipe becomes the checked one; otherwise Individuel does. Either way exactly one
    ''' of the pair stays checked.
    ''' </summary>
    Private Sub CheckBox_Equipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Equipe.Click
        If CheckBox_Individuel.CheckState = CheckState.Checked Then
            CheckBox_Equipe.CheckState = CheckState.Checked
            CheckBox_Individuel.CheckState = CheckState.Unchecked
        Else
            CheckBox_Equipe.CheckState = CheckState.Unchecked
            CheckBox_Individuel.CheckState = CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' This mirrors CheckBox_Equipe_Click with the roles swapped, so clicking either box moves the
    ''' single check to the opposite state.
    ''' </summary>
    Private Sub CheckBox_Individuel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Individuel.Click
        If CheckBox_Equipe.CheckState = CheckState.Checked Then
            CheckBox_Individuel.CheckState = CheckState.Checked
            CheckBox_Equipe.CheckState = CheckState.Unchecked
        Else
            CheckBox_Individuel.CheckState = CheckState.Unchecked
            CheckBox_Equipe.CheckState = CheckState.Checked
        End If
    End Sub

End Class
