' Shows the seven team category strings held in the Team_cat_1 to Team_cat_7 variables from
' ModInit, lets the user edit them, and saves them. On confirm, the trimmed text goes back into
' those shared variables first, then each one is written to the registry key named by MonRegistre,
' and the form closes.
Imports DortaTro.ModInit

Public Class Form_Team

    Private Sub Form_Team_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Affichage des catégories des équipes
        TextBox1.Text = Team_cat_1
        TextBox2.Text = Team_cat_2
        TextBox3.Text = Team_cat_3
        TextBox4.Text = Team_cat_4
        TextBox5.Text = Team_cat_5
        TextBox6.Text = Team_cat_6
        TextBox7.Text = Team_cat_7

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' fin de la saisie des catégories des équipes

        Team_cat_1 = Trim(TextBox1.Text)
        Team_cat_2 = Trim(TextBox2.Text)
        Team_cat_3 = Trim(TextBox3.Text)
        Team_cat_4 = Trim(TextBox4.Text)
        Team_cat_5 = Trim(TextBox5.Text)
        Team_cat_6 = Trim(TextBox6.Text)
        Team_cat_7 = Trim(TextBox7.Text)

        ' Sauvegarde des catégories des équipes dans la base de registre

        My.Computer.Registry.SetValue(MonRegistre, "Team_cat_1", Team_cat_1, Microsoft.Win32.RegistryValueKind.String)

        My.Computer.Registry.SetValue(MonRegistre, "Team_cat_2", Team_cat_2, Microsoft.Win32.RegistryValueKind.String)

        My.Computer.Registry.SetValue(MonRegistre, "Team_cat_3", Team_cat_3, Microsoft.Win32.RegistryValueKind.String)

        My.Computer.Registry.SetValue(MonRegistre, "Team_cat_4", Team_cat_4, Microsoft.Win32.RegistryValueKind.String)

        My.Computer.Registry.SetValue(MonRegistre, "Team_cat_5", Team_cat_5, Microsoft.Win32.RegistryValueKind.String)

        My.Computer.Registry.SetValue(MonRegistre, "Team_cat_6", Team_cat_6, Microsoft.Win32.RegistryValueKind.String)

        My.Computer.Registry.SetValue(MonRegistre, "Team_cat_7", Team_cat_7, Microsoft.Win32.RegistryValueKind.String)

        ' Reached only after all seven writes; if one write throws, the variables keep the new
        ' text and the form stays open.
        Me.Close()

    End Sub
End Class
