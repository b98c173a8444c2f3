' Edits the four texts used for the RGC report header and footer. Load sets the captions from
' TabLangCur entries, fills boxes 1, 2 and 4 from saved registry values, builds box 3 from Title
' and NomCat, and copies all four into the shared RGCText1–RGCText4. OK stores the edited texts in
' the shared variables and the registry; Cancel only closes.
Option Explicit On
Public Class FormReqRGC

    Private Sub FormReqRGC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = TabLangCur(251) 'Relation Grades Championnats
        Me.LabelEntete.Text = TabLangCur(252) ' Entête du rapport RGC
        Me.LabelPied.Text = TabLangCur(253) 'Pied de page du rapport RGC

        Me.ButAnnuler.Text = TabLangCur(10) 'Annuler
        ' If the value is missing the default is an empty string, and if the key is missing
        ' GetValue returns Nothing, which leaves the text box empty.
        Me.TextBox1.Text = My.Computer.Registry.GetValue(MonRegistre, "RGCText1", "")

        RGCText1 = TextBox1.Text
        Me.TextBox2.Text = My.Computer.Registry.GetValue(MonRegistre, "RGCText2", "")
        RGCText2 = TextBox2.Text
        ' Box 3 is always rebuilt here, so the RGCText3 value written on OK is never read back by
        ' this form.
        Me.TextBox3.Text = Title & " - " & NomCat
        RGCText3 = TextBox3.Text
        Me.TextBox4.Text = My.Computer.Registry.GetValue(MonRegistre, "RGCText4", "")
        RGCText4 = TextBox4.Text
        Me.TextBox1.SelectAll()
    End Sub

    Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click

        RGCText1 = Me.TextBox1.Text
        RGCText2 = Me.TextBox2.Text
        RGCText3 = Me.TextBox3.Text
        RGCText4 = Me.TextBox4.Text

        My.Computer.Registry.SetValue(MonRegistre, "RGCText1", Me.TextBox1.Text, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "RGCText2", Me.TextBox2.Text, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "RGCText3", Me.TextBox3.Text, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "RGCText4", Me.TextBox4.Text, Microsoft.Win32.RegistryValueKind.String)
        Me.Close()

    End Sub

    ''' <summary>
    ''' On cancel the shared texts keep the values copied in at Load.
    ''' </summary>
    Private Sub ButAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAnnuler.Click
        Me.Close()
    End Sub

End Class
