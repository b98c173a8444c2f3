''' <summary>
''' Lets the user edit the fight settings: team or individual mode, fight duration, medical time and
''' scoreboard layout (FR or EU). Load copies the shared globals into the controls. ButtonOK
''' validates the choices, writes them back to the globals and to the registry key MonRegistre, then
''' closes the form. FormClosed runs after OK as well as on any other close, so the scoreboard
''' choice and the team flag are applied even when OK was not pressed. The fight times and the
''' "Equipe" registry value are saved only by OK.
''' </summary>
Public Class FormOptionsFight

    ''' <summary>
    ''' Runs after ButtonOK's Me.Close too, so on OK the scoreboard value is written a second time
    ''' from the same radio buttons. The team flag also sets whether the main form's team picture is
    ''' shown.
    ''' </summary>
    Private Sub FormOptionsFight_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If RadioSBEU.Checked = True Then
            My.Computer.Registry.SetValue(MonRegistre, "ScoreboardFigth", "EU", Microsoft.Win32.RegistryValueKind.String)
            ScoreboardFigth = "EU"
        Else
            My.Computer.Registry.SetValue(MonRegistre, "ScoreboardFigth", "FR", Microsoft.Win32.RegistryValueKind.String)
            ScoreboardFigth = "FR"
        End If

        If CheckBox_Equipe.CheckState = CheckState.Unchecked Then
            b_Equipe = False
            Form1.Picture_Team.Visible = False
        Else
            b_Equipe = True
            Form1.Picture_Team.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The branch depends on the other box's state, not on the clicked one, so each click swaps
    ''' which box is checked and exactly one stays checked. For example, with Individuel checked,
    ''' clicking Equipe leaves Equipe checked and Individuel unchecked.
    ''' </summary>
    Private Sub CheckBox_Equipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Equipe.Click

        Select Case CheckBox_Individuel.CheckState
            Case CheckState.Checked
                CheckBox_Equipe.CheckState = CheckState.Checked
                CheckBox_Individuel.CheckState = CheckState.Unchecked
            Case Else
                CheckBox_Equipe.CheckState = CheckState.Unchecked
                CheckBox_Individuel.CheckState = CheckState.Checked
        End Select
    End Sub

    ''' <summary>
    ''' Mirror of CheckBox_Equipe_Click: it decides from Equipe's state, so each click swaps the
    ''' pair.
    ''' </summary>
    Private Sub CheckBox_Individuel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Individuel.Click

        Select Case CheckBox_Equipe.CheckState
            Case CheckState.Checked
                CheckBox_Individuel.CheckState = CheckState.Checked
                CheckBox_Equipe.CheckState = CheckState.Unchecked
            Case Else
                CheckBox_Individuel.CheckState = CheckState.Unchecked
                CheckBox_Equipe.CheckState = CheckState.Checked
        End Select
    End Sub

    Private Sub FormOptionsFight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If b_Equipe = True Then
            CheckBox_Equipe.CheckState = CheckState.Checked
            CheckBox_Individuel.CheckState = CheckState.Unchecked
        Else
            CheckBox_Equipe.CheckState = CheckState.Unchecked
            CheckBox_Individuel.CheckState = CheckState.Checked

        End If
        CheckBox_Equipe.Text = TabLangCur(327)
        CheckBox_Individuel.Text = TabLangCur(326)

        ' TabLangCur holds the current language's strings, indexed by number. Label1 to Label7
        ' share one "Minutes" string.
        LabTempsCombat.Text = TabLangCur(180) '"Temps de combat"
        Label5.Text = TabLangCur(225) 'Temps médical"
        RadioButton1.Text = TabLangCur(185)  '"1 minute 30 sec."
        Label1.Text = TabLangCur(182) 'Minutes
        Label2.Text = TabLangCur(182) 'Minutes
        Label3.Text = TabLangCur(182) 'Minutes
        Label4.Text = TabLangCur(182) 'Minutes
        Label6.Text = TabLangCur(182) 'Minutes
        Label7.Text = TabLangCur(182) 'Minutes
        RadioButton6.Text = TabLangCur(184) 'Autre en secondes exp. 6 mn=360
        RadioButton9.Text = TabLangCur(184) 'Autre en secondes exp. 6 mn=360
        ' Select Case True idiom: the first Case whose comparison is True runs. Only the five
        ' preset durations in seconds map to a radio button; any other value, such as 150, lands
        ' in Case Else.
        Dim test As Boolean = True
        Select Case test
            Case FightTempsCombat = 90 'Tps 1 mn 30 par défaut
                ' Setting Checked raises RadioButton1_CheckedChanged, which also puts "90" into
                ' TextBox1 and disables it.
                RadioButton1.Checked = True
                TextBox1.Enabled = False
            Case FightTempsCombat = 120
                RadioButton2.Checked = True
                TextBox1.Enabled = False
            Case FightTempsCombat = 180
                RadioButton3.Checked = True
                TextBox1.Enabled = False
            Case FightTempsCombat = 240
                RadioButton4.Checked = True
                TextBox1.Enabled = False
            Case FightTempsCombat = 300
                RadioButton5.Checked = True
                TextBox1.Enabled = False
            Case Else 'Autre en secondes
                TextBox1.Enabled = True
                TextBox2.Focus()
                ' RadioButton6 is checked before TextBox1.Text is set, so the saved custom value
                ' (for example "150") replaces anything its handler left in the box.
                RadioButton6.Checked = True
                TextBox1.Text = CStr(FightTempsCombat)    'FightTempsCombat 
                TextBox2.SelectAll()
        End Select

        Dim test2 As Boolean = True
        Select Case test2
            Case FightTempsMédical = 120 'Tps 2 mn par défaut
                RadioButton7.Checked = True
            Case FightTempsMédical = 300 'Tps 5 mn 
                RadioButton8.Checked = True
            Case Else 'Autre en secondes
                ' RadioButton9 reacts to Click, not CheckedChanged, so checking it from code does
                ' not enable TextBox2; that is why it is enabled here.
                TextBox2.Enabled = True
                RadioButton9.Checked = True
                TextBox2.Text = CStr(FightTempsMédical)
        End Select

        ' Any value other than "FR", including an empty one, shows the EU layout.
        Select Case ScoreboardFigth
            Case "FR"
                RadioSBFR.Checked = True
            Case Else
                RadioSBEU.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Order matters here: team mode first, then fight time, then medical time and scoreboard, and
    ''' only then Close, which raises FormClosed.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        Select Case CheckBox_Equipe.CheckState
            Case CheckState.Checked

                My.Computer.Registry.SetValue(MonRegistre, "Equipe", "O", Microsoft.Win32.RegistryValueKind.String)
                b_Equipe = True
                b_Equipe_Fight = True
                ' gTab(8) stores the team mode as "2" for team and "1" for individual.
                gTab(8) = "2" 'b_Equipe=True
            Case Else
                My.Computer.Registry.SetValue(MonRegistre, "Equipe", "N", Microsoft.Win32.RegistryValueKind.String)
                b_Equipe = False
                b_Equipe_Fight = False
                gTab(8) = "1" 'b_Equipe=False
        End Select
        Dim test As Boolean = True
        Dim value As Integer
        ' The first checked radio button decides the fight time. If none is checked,
        ' FightTempsCombat keeps its old value but is still written to the registry.
        Select Case test
            Case RadioButton1.Checked
                FightTempsCombat = 90
            Case RadioButton2.Checked
                FightTempsCombat = 120
            Case RadioButton3.Checked
                FightTempsCombat = 180
            Case RadioButton4.Checked
                FightTempsCombat = 240
            Case RadioButton5.Checked
                FightTempsCombat = 300
            Case RadioButton6.Checked 'Choix personnalisé
                ' The magnitude check runs before CInt, so a numeric but huge entry such as "1e20"
                ' gives 0 instead of an overflow. Text that is not numeric also gives 0.
                If IsNumeric(Trim(TextBox1.Text)) AndAlso Math.Abs(CDbl(Trim(TextBox1.Text))) < Integer.MaxValue Then
                    value = CInt(Trim(TextBox1.Text))
                Else
                    value = 0
                End If
                ' Only 1 to 500 seconds is accepted. For example, "45" is kept, while "0", "600"
                ' or "abc" reset both the box and the value to 180. CInt rounds decimals, so
                ' "90.4" becomes 90.
                If value >= 1 AndAlso value <= 500 Then    'On accepte la valeur
                    FightTempsCombat = CInt(Trim(TextBox1.Text))
                Else
                    TextBox1.Text = "180"
                    FightTempsCombat = 180
                End If

        End Select

        My.Computer.Registry.SetValue(MonRegistre, "FightTpsCombat", CStr(FightTempsCombat), Microsoft.Win32.RegistryValueKind.String)

        Dim test2 As Boolean = True

        Select Case test2
            Case RadioButton7.Checked
                FightTempsMédical = 120
            Case RadioButton8.Checked
                FightTempsMédical = 300
            Case RadioButton9.Checked 'Choix personnalisé
                ' Same guard as for the fight time. The variable value is reused here, but it is
                ' always reassigned before it is read.
                If IsNumeric(Trim(TextBox2.Text)) AndAlso Math.Abs(CDbl(Trim(TextBox2.Text))) < Integer.MaxValue Then
                    value = CInt(Trim(TextBox2.Text))
                Else
                    value = 0
                End If
                ' An out-of-range or non-numeric medical time falls back to 120 seconds.
                If value >= 1 AndAlso value <= 500 Then    'On accepte la valeur
                    FightTempsMédical = CInt(Trim(TextBox2.Text))
                Else
                    TextBox2.Text = "120"
                    FightTempsMédical = 120
                End If
        End Select

        My.Computer.Registry.SetValue(MonRegistre, "FightTpsMedical", CStr(FightTempsMédical), Microsoft.Win32.RegistryValueKind.String)

        If RadioSBEU.Checked = True Then
            My.Computer.Registry.SetValue(MonRegistre, "ScoreboardFigth", "EU", Microsoft.Win32.RegistryValueKind.String)
            ScoreboardFigth = "EU"

        Else
            My.Computer.Registry.SetValue(MonRegistre, "ScoreboardFigth", "FR", Microsoft.Win32.RegistryValueKind.String)
            ScoreboardFigth = "FR"
        End If

        ' Closing raises FormClosed, which reapplies the scoreboard and team choices from the same
        ' controls.
        Me.Close()

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked, so this handler runs when another
    ''' duration is chosen too.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        TextBox1.Enabled = True
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub

    ''' <summary>
    ''' Picking a preset medical time shows its seconds in the custom box and locks the box.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

        TextBox2.Text = "120"
        TextBox2.Enabled = False

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged

        TextBox2.Text = "300"
        TextBox2.Enabled = False

    End Sub

    ''' <summary>
    ''' Uses Click, so only a user click enables and selects the custom medical box.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        TextBox2.Enabled = True
        TextBox2.Focus()
        TextBox2.SelectAll()
    End Sub

    ''' <summary>
    ''' Each preset duration writes its seconds into the custom box and disables it. This happens
    ''' both when the button becomes checked and when it becomes unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        TextBox1.Text = "90"
        TextBox1.Enabled = False

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        TextBox1.Text = "120"
        TextBox1.Enabled = False

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        TextBox1.Text = "180"
        TextBox1.Enabled = False

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        TextBox1.Text = "240"
        TextBox1.Enabled = False

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged

        TextBox1.Text = "300"
        TextBox1.Enabled = False

    End Sub

    ''' <summary>
    ''' The "Minutes" labels are clickable and select the duration beside them. Label1 maps to
    ''' RadioButton2, not RadioButton1.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        RadioButton2.Checked = True

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

        RadioButton3.Checked = True

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

        RadioButton4.Checked = True

    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

        RadioButton5.Checked = True

    End Sub
    ''' <summary>
    ''' Label6 and Label7 select the medical presets instead of fight durations.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

        RadioButton7.Checked = True

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.RadioButton8.Checked = True
    End Sub
    ''' <summary>
    ''' Opens Form_Team modally, so this form waits until it is closed.
    ''' </summary>
    Private Sub Picture_Team3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Team3.Click
        Form_Team.ShowDialog()
    End Sub

End Class
