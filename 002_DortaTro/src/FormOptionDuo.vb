''' <summary>
''' Options dialog for the duo mode. On load it captions its controls from the current language
''' table and checks the radio buttons that match the shared duo settings. Each click then updates
''' one shared setting and immediately saves it to the registry as a string. The settings are a
''' judge count (3–7), a series count (1–4), a starting-side code (1 or 2) and two booleans, each
''' boolean stored as "1" for True and "2" for False. Nothing is written on load or on close, so
''' every click is final and there is no cancel step.
''' </summary>
Public Class FormOptionDuo

    Private Sub FormOptionDuo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim a As Boolean = True

        '----------------------------------------------------------
        ' Textes
        '----------------------------------------------------------
        Me.LabAffScore.Text = TabLangCur(140)
        ' Captions come from TabLangCur by fixed index, so changing an index shows a different
        ' phrase; Label8 and Label9 deliberately share entry 176.
        Me.Label3.Text = TabLangCur(168)
        Me.Label4.Text = TabLangCur(169)
        Me.RadBlueStart.Text = TabLangCur(170)
        Me.RadRedStart.Text = TabLangCur(171)
        Me.Label6.Text = TabLangCur(172)
        Me.RadEnlevées.Text = TabLangCur(173)
        Me.RadGardées.Text = TabLangCur(174)
        Me.Label5.Text = TabLangCur(175)
        Me.Label8.Text = TabLangCur(176)
        Me.Label9.Text = TabLangCur(176)
        Me.Label7.Text = TabLangCur(177)
        Me.RadàGauche.Text = TabLangCur(179)
        Me.RadàDroite.Text = TabLangCur(178)
        Me.Label2.Text = 105.5
        ' Nombre de juges

        Select Case intDuoNBJuges
            Case 3 : Me.RadNBJuges3.Checked = True
            Case 4 : Me.RadNBJuges4.Checked = True
            Case 5 : Me.RadNBJuges5.Checked = True
            Case 6 : Me.RadNBJuges6.Checked = True
            Case 7 : Me.RadNBJuges7.Checked = True
            ' An out-of-range count checks the five-judge button but leaves intDuoNBJuges
            ' unchanged. Setting Checked in code does not raise Click, so nothing is saved until
            ' the user actually clicks.
            Case Else : Me.RadNBJuges5.Checked = True

        End Select

        ' Bleus ou rouges commencent
        Select Case intDuoEgalBcom1Rcom2
            Case 1 : Me.RadBlueStart.Checked = True
            Case 2 : Me.RadRedStart.Checked = True
            ' Any code other than 1 or 2 is shown as blue starting, while the shared value itself
            ' is left as it was.
            Case Else : Me.RadBlueStart.Checked = True

        End Select

        ' Nombre de series

        Select Case intDuoNBdeSéries
            Case 1 : Me.Rad1Série.Checked = True
            Case 2 : Me.Rad2Séries.Checked = True
            Case 3 : Me.Rad3Séries.Checked = True
            Case 4 : Me.Rad4Séries.Checked = True
            ' Counts outside 1–4 are displayed as four series.
            Case Else : Me.Rad4Séries.Checked = True
        End Select

        ' Notes extrèmes:
        Dim pointscur As Integer
        Dim SPch1pt_cur As Integer
        Dim SPch2pt_cur As Integer
        Dim FireCMP As Boolean

        ' The two tests are mutually exclusive, so exactly one of the two buttons ends up checked.
        If boolDuoNotesExtEnlevées = True Then Me.RadEnlevées.Checked = True
        If boolDuoNotesExtEnlevées = False Then Me.RadGardées.Checked = True


        '-----------------------------------------------------
        ' A gauche ou à droite
        '-----------------------------------------------------
        Select Case boolDuoRougeADroiteArbitreCentral
            Case False : Me.RadàGauche.Checked = True
            ' a holds True, so this case matches a True value and the two cases together cover
            ' both boolean states.
            Case a : Me.RadàDroite.Checked = True
        End Select

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing needs no save step because every choice was already stored by its click handler.
        Me.Close()
    End Sub

    Private Sub RadNBJuges3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadNBJuges3.Click
        Me.RadNBJuges3.Checked = True
        intDuoNBJuges = 3
        ' The shared variable and the registry value are updated together, with the count written
        ' as text under MonRegistre, so whatever reads it must convert it back to an integer.
        ' SetValue creates the key if it does not exist yet.
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBJuges", "3", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadNBJuges4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadNBJuges4.Click
        Me.RadNBJuges4.Checked = True
        intDuoNBJuges = 4
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBJuges", "4", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadNBJuges5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadNBJuges5.Click
        Me.RadNBJuges5.Checked = True
        intDuoNBJuges = 5
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBJuges", "5", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadNBJuges6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadNBJuges6.Click
        Me.RadNBJuges6.Checked = True
        intDuoNBJuges = 6
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBJuges", "6", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadNBJuges7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadNBJuges7.Click
        Me.RadNBJuges7.Checked = True
        intDuoNBJuges = 7
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBJuges", "7", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Rad1Série_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad1Série.Click
        Me.Rad1Série.Checked = True
        intDuoNBdeSéries = 1
        ' The series count has its own registry value name; the strings 1 to 4 match the cases
        ' Load maps back to the buttons.
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBdeSéries", "1", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Rad2Séries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad2Séries.Click
        Me.Rad2Séries.Checked = True
        intDuoNBdeSéries = 2
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBdeSéries", "2", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Rad3Séries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad3Séries.Click
        Me.Rad3Séries.Checked = True
        intDuoNBdeSéries = 3
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBdeSéries", "3", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Rad4Séries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad4Séries.Click
        Me.Rad4Séries.Checked = True
        intDuoNBdeSéries = 4
        My.Computer.Registry.SetValue(MonRegistre, "DuoNBdeSéries", "4", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadBlueStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadBlueStart.Click
        Me.RadBlueStart.Checked = True
        intDuoEgalBcom1Rcom2 = 1
        ' Stored "1" means blue starts and "2" means red starts; Load uses the same codes when it
        ' picks the checked button.
        My.Computer.Registry.SetValue(MonRegistre, "DuoEgalBcom1Rcom2", "1", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadredStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadRedStart.Click
        Me.RadRedStart.Checked = True
        intDuoEgalBcom1Rcom2 = 2
        My.Computer.Registry.SetValue(MonRegistre, "DuoEgalBcom1Rcom2", "2", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadEnlevées_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadEnlevées.Click
        ' sender is used late-bound here, so this relies on the runtime object exposing a Checked
        ' property; the effect is the same as naming the control directly.
        sender.checked = True
        boolDuoNotesExtEnlevées = True
        ' The boolean is saved as a code rather than True/False: "1" for removed extreme marks,
        ' "2" for kept ones, as the value name DuoNotesExtrSupp1Gard2 spells out.
        My.Computer.Registry.SetValue(MonRegistre, "DuoNotesExtrSupp1Gard2", "1", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadGardées_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadGardées.Click
        sender.checked = True
        boolDuoNotesExtEnlevées = False
        My.Computer.Registry.SetValue(MonRegistre, "DuoNotesExtrSupp1Gard2", "2", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub RadàDroite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadàDroite.Click
        sender.checked = True
        boolDuoRougeADroiteArbitreCentral = True
        ' Likewise "1" stores red on the right and "2" red on the left, while the shared flag is
        ' True for right, matching the True and False cases in Load.
        My.Computer.Registry.SetValue(MonRegistre, "DuoREDàD1àG2", "1", Microsoft.Win32.RegistryValueKind.String)
    End Sub

    Private Sub Radàgauche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadàGauche.Click
        sender.checked = True
        boolDuoRougeADroiteArbitreCentral = False
        My.Computer.Registry.SetValue(MonRegistre, "DuoREDàD1àG2", "2", Microsoft.Win32.RegistryValueKind.String)
    End Sub
End Class
