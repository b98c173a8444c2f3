''' <summary>
''' Lets the user choose judo match settings (fight time, immobilization times, rule set, judogi
''' colour, handicap and the 2013 rule flag) and keeps them in shared variables and under the
''' registry key MonRegistre. On Load, the form fills the radio buttons, check boxes and text boxes
''' from some registry values and some current shared values. Captions come from TabLangCur, chosen
''' by gLangueCur. While the form is open, the Click handlers keep the text boxes' contents and
''' enabled state in line with the selected radio buttons. ButtonOK_Click reads the controls back,
''' uses defaults for blank or out-of-range entries, writes the shared variables and registry, and
''' closes the form; closing any other way writes nothing to the registry, though Load has already
''' changed some shared variables.
''' </summary>
Public Class FormOptionsJUDO

    ''' <summary>
    ''' Has no Handles clause, so nothing in this class calls it; TextBox1 is enabled for the custom
    ''' time by RadioButton6_Click and by Load instead.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        TextBox1.Enabled = True
    End Sub
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        Dim TpsVal As String
        Dim TpsInt As Integer
        Dim bolJcbl As Boolean
        Dim bolNRJNR As Boolean
        Dim BolJ2018, bolSrce, bolScoreBdSrce, bolScoreBdClvr, bolNoteDeMatch, bolAffAuto As Boolean
        Dim xPanelVisible As Boolean
        Dim bbolVisible As Boolean = True

        ' Stores CheckBoxAffAuto's state as the string "1" or "0" under AfficheVainqAutoStr_0_1
        ' and mirrors it in AfficheVainqAuto.
        bolAffAuto = CheckBoxAffAuto.Checked
        If bolAffAuto = False Then
            My.Computer.Registry.SetValue(MonRegistre, "AfficheVainqAutoStr_0_1", "0", Microsoft.Win32.RegistryValueKind.String)
            AfficheVainqAuto = False
        Else
            If bolAffAuto = True Then
                My.Computer.Registry.SetValue(MonRegistre, "AfficheVainqAutoStr_0_1", "1", Microsoft.Win32.RegistryValueKind.String)
                AfficheVainqAuto = True
            End If
        End If

        xPanelVisible = True
        ' Select Case True idiom: the first Case whose expression is True runs, so the first
        ' checked button from RadioButton1 to RadioButton6 decides the time (90, 120, 180, 240,
        ' 300 or custom). If none is checked, JudoTempsCombat keeps its previous value, and that
        ' value is what gets stored.
        Select Case xPanelVisible
            Case RadioButton1.Checked
                JudoTempsCombat = 90
            Case RadioButton2.Checked
                JudoTempsCombat = 120
            Case RadioButton3.Checked
                JudoTempsCombat = 180
            Case RadioButton4.Checked
                JudoTempsCombat = 240
            Case RadioButton5.Checked
                JudoTempsCombat = 300
            Case RadioButton6.Checked
                Dim blnVal As Boolean

                blnVal = Trim(TextBox1.Text) = ""
                If blnVal = True Then

                End If
                ' Val reads the leading number and gives 0 for empty or non-numeric text, so such
                ' input fails the 1..500 range test below.
                TpsInt = Val(TextBox1.Text)
                blnVal = (TpsInt < 1 Or TpsInt > 500)
                If blnVal = True Then
                    ' TpsInt is reused as a flag: False converts to 0 and True to -1, and
                    ' assigning it back to blnVal makes any non-zero value True. Example: "45" is
                    ' inside 1..500, so the flag is -1 and 45 is kept; "0" or "600" resets both
                    ' the box and the time to 180.
                    TpsInt = False
                Else
                    TpsInt = True
                End If

                blnVal = TpsInt
                If blnVal = True Then
                    JudoTempsCombat = Trim(TextBox1.Text)
                Else
                    TextBox1.Text = "180"
                    JudoTempsCombat = 180
                End If
        End Select
        My.Computer.Registry.SetValue(MonRegistre, "JudoTpsCombat", CStr(JudoTempsCombat), Microsoft.Win32.RegistryValueKind.String)
        Dim bolAD As Boolean = True
        ' Same Select Case True pattern: RadioButton20 picks Tps20AD and RadioButton25 picks
        ' Tps25AD. With neither checked (custom times through RadioButton9), TpsAD stays as it
        ' was. TpsAD is not written to the registry here.
        Select Case bolAD
            Case RadioButton20.Checked
                TpsAD = Tps20AD
            Case RadioButton25.Checked
                TpsAD = Tps25AD
        End Select

        ' A blank or whitespace-only box falls back to 25, 10 and 15 for the three times. Text
        ' that is not blank but not numeric passes the length test, so Val stores 0 instead.
        If Len(Trim(TextBox2.Text)) > 0 Then
            JudoTempsImmobIP = Val(Trim(TextBox2.Text))
        Else
            JudoTempsImmobIP = 25
        End If
        If Len(Trim(TextBox3.Text)) > 0 Then
            JudoTempsImmobWA = Val(Trim(TextBox3.Text))
        Else
            JudoTempsImmobWA = 10
        End If

        If Len(Trim(TextBox4.Text)) > 0 Then
            JudoTempsImmobYK = Val(Trim(TextBox4.Text))
        Else
            JudoTempsImmobYK = 15
        End If


        ' JudoTempsImmobilisation is not assigned anywhere in this form, so whatever value it
        ' already holds is written.
        My.Computer.Registry.SetValue(MonRegistre, "JudoTpsImmob", CStr(JudoTempsImmobilisation), Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "JudoTpsImmobIP", CStr(JudoTempsImmobIP), Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "JudoTpsImmobWA", CStr(JudoTempsImmobWA), Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "JudoTpsImmobYK", CStr(JudoTempsImmobYK), Microsoft.Win32.RegistryValueKind.String)

        ' JudogiBleu follows the rule-set radio RadioButton_INT, not the
        ' RadioJudogiBleu/RadioCeintRouge pair; the rule radios' Click handlers only move that
        ' pair visually.
        If RadioButton_INT.Checked = True Then
            JudogiBleu = True
        Else
            JudogiBleu = False
        End If

        bolJcbl = JudogiBleu
        ' Stores "bleu" or "rouge"; ModeAwasete2018 is set True in both branches.
        Select Case bolJcbl
            Case True
                My.Computer.Registry.SetValue(MonRegistre, "JudogiBleuCeintRouge", "bleu", Microsoft.Win32.RegistryValueKind.String)
                ModeAwasete2018 = True
            Case Else
                ModeAwasete2018 = True
                My.Computer.Registry.SetValue(MonRegistre, "JudogiBleuCeintRouge", "rouge", Microsoft.Win32.RegistryValueKind.String)
        End Select

        Dim bolRule As Boolean = True
        ' RadioButton7 checked gives the new-rule flag and "O". Any other state, including neither
        ' radio checked, gives the INT rule and "N", so the two flags always end opposite.
        Select Case bolRule
            Case RadioButton7.Checked
                boolJudoNouvRegle = True
                boolJudoRegleINT = False
                My.Computer.Registry.SetValue(MonRegistre, "JudoNouvRegle", "O", Microsoft.Win32.RegistryValueKind.String)
            Case Else
                boolJudoRegleINT = True
                boolJudoNouvRegle = False
                My.Computer.Registry.SetValue(MonRegistre, "JudoNouvRegle", "N", Microsoft.Win32.RegistryValueKind.String)
        End Select

        If CheckBoxHANDI.Checked = True Then
            My.Computer.Registry.SetValue(MonRegistre, "Handicap", "O", Microsoft.Win32.RegistryValueKind.String)
            boolHANDI = True
        Else
            My.Computer.Registry.SetValue(MonRegistre, "Handicap", "N", Microsoft.Win32.RegistryValueKind.String)
            boolHANDI = False
        End If

        ' Parsed as (CheckState = Checked) = True, so only the fully checked state writes "O";
        ' Unchecked and Indeterminate both write "N".
        If CheckBox_2013.CheckState = Windows.Forms.CheckState.Checked = True Then
            My.Computer.Registry.SetValue(MonRegistre, "JudoRule2013", "O", Microsoft.Win32.RegistryValueKind.String)
            boolJudoNouvRegle2013 = True
        Else
            My.Computer.Registry.SetValue(MonRegistre, "JudoRule2013", "N", Microsoft.Win32.RegistryValueKind.String)
            boolJudoNouvRegle2013 = False
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' True when the IP and WA times are 20 and 10; the YK time is not tested. Load uses this to
    ''' pick the preset radio and lock the time boxes.
    ''' </summary>
    Private Function boolSeniorsRgl() As Boolean
        Return (JudoTempsImmobIP = 20 And JudoTempsImmobWA = 10)
    End Function

    ''' <summary>
    ''' Same test as boolSeniorsRgl, on the same two times.
    ''' </summary>
    Private Function boolBenjRgl() As Boolean
        Return (JudoTempsImmobIP = 20 And JudoTempsImmobWA = 10)
    End Function

    Private Sub FormOptionsJUDO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim boolNoteDeMatch, BolJ2018 As Boolean
        Dim TpsVal As String
        Dim xPanelVisible As Boolean


        ' Each load forces these two shared flags to True before any registry read.
        ' boolJudoNouvRegle2013 is then overwritten from the registry and forced True again
        ' further down.
        boolJudoNouvRegle2013 = True
        Scoreboard_Judo_Clavier = True

        If boolJudoNouvRegle = True Then
            RadioButton7.Checked = True
        Else
            RadioButton_INT.Checked = True
        End If
        If AfficheVainqAuto = True Then CheckBoxAffAuto.Checked = True Else CheckBoxAffAuto.Checked = False

        ' Registry.GetValue returns the default "rouge" when the value is absent. Whatever is
        ' read, both branches set ModeAwasete2018 to True, and the colour radios are set later
        ' from JudogiBleu.
        TpsVal = My.Computer.Registry.GetValue(MonRegistre, "JudogiBleuCeintRouge", "rouge")

        Dim xjbl As String = UCase(Trim(TpsVal))
        If xjbl = "rouge" Then
            ModeAwasete2018 = True
        Else
            ModeAwasete2018 = True
        End If

        TpsVal = My.Computer.Registry.GetValue(MonRegistre, "Handicap", "N")
        ' UCase makes "o" and "O" both turn the handicap option on; anything else, including the
        ' "N" default, turns it off.
        Dim lhandi As String = UCase(Trim(TpsVal))
        If lhandi = "O" Then
            boolHANDI = True
            CheckBoxHANDI.Checked = True
        Else
            boolHANDI = False
            CheckBoxHANDI.Checked = False
        End If

        ' Val turns non-numeric text into 0, and 0 falls back to 20 for IP and 10 for WA.
        ' JudoTempsImmobYK is not read from the registry here; its current shared value is shown
        ' as it is.
        TpsVal = My.Computer.Registry.GetValue(MonRegistre, "JudoTpsImmobIP", "20")
        JudoTempsImmobIP = Val(TpsVal)
        If JudoTempsImmobIP = 0 Then JudoTempsImmobIP = 20

        TpsVal = My.Computer.Registry.GetValue(MonRegistre, "JudoTpsImmobWA", "10")
        JudoTempsImmobWA = Val(TpsVal)
        If JudoTempsImmobWA = 0 Then JudoTempsImmobWA = 10

        ' Starts in custom-times mode with the three boxes editable. When IP is 20 and WA is 10,
        ' it switches to the RadioButton25 preset and locks the boxes.
        RadioButton9.Checked = True
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox4.Enabled = True
        TextBox2.Text = Val(JudoTempsImmobIP)
        TextBox3.Text = Val(JudoTempsImmobWA)
        TextBox4.Text = Val(JudoTempsImmobYK)
        If boolSeniorsRgl() = True Then
            RadioButton25.Checked = True
            RadioButton9.Checked = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            TextBox4.Enabled = False
        End If

        ' Both branches fill the three boxes with 20, 10 and 10; the times loaded above are put
        ' back into the boxes just after.
        TpsVal = My.Computer.Registry.GetValue(MonRegistre, "JudoRule2013", "N")
        If TpsVal = "O" Then
            CheckBox_2013.Checked = True
            boolJudoNouvRegle2013 = True
            Immob2013_actif()
        Else
            CheckBox_2013.Checked = False
            boolJudoNouvRegle2013 = False
            Immob2013_Désactivé()
        End If
        TextBox2.Text = Val(JudoTempsImmobIP)
        TextBox3.Text = Val(JudoTempsImmobWA)
        TextBox4.Text = Val(JudoTempsImmobYK)
        ' Whatever JudoRule2013 held, the shared flag leaves Load as True. Only CheckBox_2013
        ' shows the stored value, and ButtonOK_Click writes the flag back from that check box.
        boolJudoNouvRegle2013 = True
        '----

        Select Case gLangueCur
            ' Language 1 combines TabLangCur captions with French literal texts; every other
            ' language gets English literals.
            Case 1

                RadioButton7.Text = TabLangCur(98) & " (" & TabLangCur(187) & ")"
                RadioButton8.Text = "Ancienne règle"

                RadioButton_INT.Text = TabLangCur(97) & " (" & TabLangCur(186) & ")"
                RadioScoreBoardSouris.Text = "Feuille de match 'Souris'"
                RadioScoreBoardClavier.Text = "Feuille de match 'Clavier'"

            Case Else
                RadioButton7.Text = TabLangCur(98)
                RadioButton8.Text = "Old rules"

                RadioButton_INT.Text = TabLangCur(97)
                RadioScoreBoardSouris.Text = "Scoreboard for mouse"
                RadioScoreBoardClavier.Text = "Scoreboard for Keyboard"

        End Select
        LabTempsCombat.Text = TabLangCur(180)
        RadioButton1.Text = TabLangCur(185)
        Label1.Text = TabLangCur(182)
        Label2.Text = TabLangCur(182)
        Label3.Text = TabLangCur(182)
        Label4.Text = TabLangCur(182)
        RadioJudogiBleu.Text = TabLangCur(186)
        RadioCeintRouge.Text = TabLangCur(187)
        RadioButton6.Text = TabLangCur(184)
        ' Builds RadioButton9's caption from the first three space-separated words of entry 184,
        ' so "a b c d" gives "a b c". Fewer than three words makes z(2) throw
        ' IndexOutOfRangeException.
        Dim z() As String = Split(RadioButton6.Text, " ")
        RadioButton9.Text = z(0) & " " & z(1) & " " & z(2)
        LabTempsImmob.Text = TabLangCur(188)


        xPanelVisible = True
        ' Select Case True again: a stored time of 90, 120, 180, 240 or 300 checks its preset
        ' button. Any other value, such as 150, checks RadioButton6 and shows 150 in the enabled
        ' TextBox1.
        Select Case xPanelVisible
            Case JudoTempsCombat = 90
                RadioButton1.Checked = True
            Case JudoTempsCombat = 120
                RadioButton2.Checked = True
            Case JudoTempsCombat = 180
                RadioButton3.Checked = True
            Case JudoTempsCombat = 240
                RadioButton4.Checked = True
            Case JudoTempsCombat = 300
                RadioButton5.Checked = True
            Case Else
                TextBox1.Enabled = True
                RadioButton6.Checked = True
                TextBox1.Text = JudoTempsCombat
        End Select
        If RadioButton6.Checked = False Then TextBox1.Enabled = False

        If JudogiBleu = True Then
            RadioJudogiBleu.Checked = True
        Else
            RadioCeintRouge.Checked = True
        End If

        ' This runs after the JudoRule2013 block, so when IP is 20 and WA is 10 it selects
        ' RadioButton25 when YK is 15, else RadioButton20, and disables the boxes whatever that
        ' block did. VB converts the strings to numbers for the comparison.
        If JudoTempsImmobIP = "20" And JudoTempsImmobWA = "10" Then
            If JudoTempsImmobYK = 15 Then RadioButton25.Checked = True Else RadioButton20.Checked = True
            RadioButton9.Checked = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            TextBox4.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Shared by Label1, Label5, Label6 and Label7, each of which selects RadioButton2. Setting
    ''' Checked from code does not raise RadioButton2's Click, so this path neither clears nor
    ''' disables TextBox1; the same holds for the other label handlers.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label5.Click, Label6.Click, Label7.Click
        RadioButton2.Checked = True
        RadioButton9.Checked = False
    End Sub


    ''' <summary>
    ''' Selects RadioButton3 and leaves custom immobilization mode, like the other label handlers.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        RadioButton3.Checked = True
        RadioButton9.Checked = False
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        RadioButton4.Checked = True
        RadioButton9.Checked = False
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        RadioButton5.Checked = True
        RadioButton9.Checked = False
    End Sub

    ''' <summary>
    ''' Enables TextBox1 when RadioButton6 is checked after the click; otherwise empties and
    ''' disables it.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        If RadioButton6.Checked = True Then
            TextBox1.Enabled = True
        Else
            TextBox1.Text = ""
            TextBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switches to custom immobilization times: unlocks the three boxes and clears both presets, so
    ''' ButtonOK_Click leaves TpsAD unchanged. If the button ends up unchecked, the boxes are locked
    ''' with their current text.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        If RadioButton9.Checked = True Then
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            TextBox4.Enabled = True
            RadioButton20.Checked = False
            RadioButton25.Checked = False
        Else
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            TextBox4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Choosing a preset fight time empties and locks the custom-time box and leaves custom
    ''' immobilization mode; the RadioButton2, 4 and 5 handlers do the same.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        RadioButton9.Checked = False
        TextBox1.Text = ""
        TextBox1.Enabled = False
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        RadioButton9.Checked = False
        TextBox1.Text = ""
        TextBox1.Enabled = False
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        RadioButton9.Checked = False
        TextBox1.Text = ""
        TextBox1.Enabled = False
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        RadioButton9.Checked = False
        TextBox1.Text = ""
        TextBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' Preset 20, 10, 10 with locked boxes; ButtonOK_Click saves these times and maps this button
    ''' to Tps20AD. Load checks it when IP is 20, WA is 10 and YK is not 15.
    ''' </summary>
    Private Sub RadioButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.Click
        TextBox2.Text = "20"
        TextBox3.Text = "10"
        TextBox4.Text = "10"
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' Same as RadioButton20_Click but with 15 for YK and Tps25AD on OK.
    ''' </summary>
    Private Sub RadioButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.Click
        TextBox2.Text = "20"
        TextBox3.Text = "10"
        TextBox4.Text = "15"
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' Clears the other scoreboard button explicitly so that exactly one stays checked;
    ''' ButtonOK_Click does not save this choice.
    ''' </summary>
    Private Sub RadioScoreBoardSouris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioScoreBoardSouris.Click
        RadioScoreBoardSouris.Checked = True
        RadioScoreBoardClavier.Checked = False
    End Sub

    Private Sub RadioScoreBoardClavier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioScoreBoardClavier.Click
        RadioScoreBoardSouris.Checked = False
        RadioScoreBoardClavier.Checked = True
    End Sub


    ''' <summary>
    ''' Choosing the INT rule also checks RadioJudogiBleu, and RadioButton7_Click checks
    ''' RadioCeintRouge, so the colour pair follows the rule pair.
    ''' </summary>
    Private Sub RadioButton_INT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_INT.Click
        RadioButton_INT.Checked = True
        RadioButton7.Checked = False
        RadioJudogiBleu.Checked = True
    End Sub

    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        RadioButton_INT.Checked = False
        RadioButton7.Checked = True
        RadioCeintRouge.Checked = True
    End Sub

    ''' <summary>
    ''' Enters custom-times mode with the boxes editable and refilled with 20, 10 and 10.
    ''' </summary>
    Private Sub Immob2013_actif()
        RadioButton9.Checked = True
        TextBox2.Enabled = True
        TextBox2.Text = "20"
        TextBox3.Enabled = True
        TextBox3.Text = "10"
        TextBox4.Enabled = True
        TextBox4.Text = "10"
    End Sub

    ''' <summary>
    ''' Leaves custom mode with locked boxes showing 20, 10, 10 and checks RadioButton25. Setting
    ''' Checked from code does not raise RadioButton25_Click, so TextBox4 keeps 10 rather than that
    ''' preset's 15, and OK would then save YK as 10 with TpsAD set to Tps25AD.
    ''' </summary>
    Private Sub Immob2013_Désactivé()
        RadioButton9.Checked = False
        TextBox2.Enabled = False
        TextBox2.Text = "20"
        TextBox3.Enabled = False
        TextBox3.Text = "10"
        TextBox4.Enabled = False
        TextBox4.Text = "10"
        RadioButton25.Checked = True
    End Sub
    Private Sub CheckBox_2013_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_2013.Click

        ' By the time Click runs, the check box has already toggled. The fully Checked state
        ' enters custom mode; Unchecked or Indeterminate sets Checked to False and locks the
        ' preset.
        Select Case CheckBox_2013.CheckState
            Case Windows.Forms.CheckState.Checked
                CheckBox_2013.Checked = True
                Immob2013_actif()
            Case Else
                CheckBox_2013.Checked = False
                Immob2013_Désactivé()
        End Select
    End Sub

    Private Sub ButNote2018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButNote2018.Click
        ' Shows the localized text at index 343 of TabLangCur in a message box.
        MsgBox(TabLangCur(343))
    End Sub
End Class
