''' <summary>
''' The choices of a batch import (text 304 of the language table): the folder of the category
''' files, the title of the competition, the discipline, the draw and the repechage. They go into
''' LotDossier … LotRepêchage for int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH,
''' and are kept under MonRegistre for the next batch.
''' </summary>
Public Class FormOptionsLot
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabInfo As New Label
    Friend WithEvents TextBoxDossier As New TextBox
    Friend WithEvents ButtonDossier As New Button
    Friend WithEvents TextBoxTitre As New TextBox
    Friend WithEvents ComboDiscipline As New ComboBox
    Friend WithEvents GroupTirage As New GroupBox
    Friend WithEvents GroupRepêchage As New GroupBox
    Friend WithEvents ButtonOK As New Button
    Friend WithEvents ButtonAnnul As New Button
    Private RadiosTirage() As RadioButton
    Private RadiosRepêchage() As RadioButton

    Public Sub New()
        Me.SuspendLayout()
        Me.ClientSize = New Size(520, 420)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.MaximizeBox = False : Me.MinimizeBox = False
        Me.Name = "FormOptionsLot"
        ' The constructor builds every control in code and reads TabLangCur for its captions, so
        ' the language table must be loaded before the form is created; Load fills in the stored
        ' values afterwards.
        LabInfo.SetBounds(12, 2, 496, 92)
        Dim LabDossier As New Label With {.Text = TabLangCur(291)}
        LabDossier.SetBounds(12, 95, 496, 16)
        TextBoxDossier.SetBounds(12, 112, 420, 22)
        ButtonDossier.SetBounds(440, 111, 68, 24) : ButtonDossier.Text = "..."
        Dim LabTitre As New Label With {.Text = TabLangCur(78)}
        LabTitre.SetBounds(12, 142, 200, 18)
        TextBoxTitre.SetBounds(12, 162, 496, 22)
        Dim LabDisc As New Label With {.Text = TabLangCur(283)}
        LabDisc.SetBounds(12, 194, 120, 18)
        ComboDiscipline.SetBounds(140, 192, 200, 22)
        ComboDiscipline.DropDownStyle = ComboBoxStyle.DropDownList
        ComboDiscipline.Items.AddRange(New Object() {"Judo", "Duo", "Fighting", "Ne waza"})
        GroupTirage.SetBounds(12, 224, 240, 140) : GroupTirage.Text = TabLangCur(284)
        GroupRepêchage.SetBounds(268, 224, 240, 140) : GroupRepêchage.Text = TabLangCur(286)
        ' The order of the text numbers sets the stored value: the first radio is 1, the second 2,
        ' and so on.
        RadiosTirage = Radios(GroupTirage, New Integer() {294, 295, 296})
        RadiosRepêchage = Radios(GroupRepêchage, New Integer() {287, 288, 289, 290})
        ButtonOK.SetBounds(324, 380, 88, 28) : ButtonOK.Text = "OK"
        ButtonAnnul.SetBounds(420, 380, 88, 28) : ButtonAnnul.Text = TabLangCur(10)
        Me.AcceptButton = ButtonOK : Me.CancelButton = ButtonAnnul
        Me.Controls.AddRange(New Control() {LabInfo, LabDossier, TextBoxDossier, ButtonDossier, LabTitre, TextBoxTitre, LabDisc, ComboDiscipline, GroupTirage, GroupRepêchage, ButtonOK, ButtonAnnul})
        Me.ResumeLayout(False)
    End Sub

    ' One radio button a text of the language table, one under the other.
    Private Function Radios(ByVal Groupe As GroupBox, ByVal Textes() As Integer) As RadioButton()
        ' There is one radio per text number. Each is placed 26 pixels below the previous one, so
        ' the fourth (i = 3) sits at y = 22 + 78 = 100 inside the 140-pixel group.
        Dim R(UBound(Textes)) As RadioButton
        For i = 0 To UBound(Textes)
            R(i) = New RadioButton With {.Text = TabLangCur(Textes(i)), .AutoSize = True}
            R(i).Location = New Point(12, 22 + 26 * i)
            Groupe.Controls.Add(R(i))
        Next
        Return R
    End Function

    Private Sub FormOptionsLot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = TabLangCur(280)
        LabInfo.Text = TabLangCur(304)
        ' The first time, when nothing is stored, the folder defaults to the folder of the file
        ' NamF.
        TextBoxDossier.Text = My.Computer.Registry.GetValue(MonRegistre, "LotDossier", System.IO.Path.GetDirectoryName(NamF))
        TextBoxTitre.Text = My.Computer.Registry.GetValue(MonRegistre, "Title", "Open ")
        ' The stored number counts from 1 and the index from 0, so it is clamped to 0–3. For
        ' example, "4" gives index 3, "9" also gives 3, and a non-numeric value gives Val 0, so -1
        ' and then 0.
        ComboDiscipline.SelectedIndex = Math.Max(0, Math.Min(3, CInt(Val(My.Computer.Registry.GetValue(MonRegistre, "Discipline", "1"))) - 1))
        ' The value is clamped to 1–3 before 1 is subtracted, so exactly one draw radio is always
        ' checked. The default "1" checks the first.
        RadiosTirage(Math.Max(1, Math.Min(3, CInt(Val(My.Computer.Registry.GetValue(MonRegistre, "LotTirage", "1"))))) - 1).Checked = True
        ' Same clamp, for 1–4. The default "3" checks the third repechage radio.
        RadiosRepêchage(Math.Max(1, Math.Min(4, CInt(Val(My.Computer.Registry.GetValue(MonRegistre, "LotRepechage", "3"))))) - 1).Checked = True
    End Sub

    Private Sub ButtonDossier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDossier.Click
        Dim Dlg As New FolderBrowserDialog With {.SelectedPath = TextBoxDossier.Text, .Description = TabLangCur(291)}
        ' The text changes only when the user confirms the folder browser; cancelling keeps the
        ' typed path.
        If Dlg.ShowDialog() = DialogResult.OK Then TextBoxDossier.Text = Dlg.SelectedPath
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' A missing folder leaves the dialog open and sets none of the Lot values and no registry
        ' entry.
        If Not System.IO.Directory.Exists(TextBoxDossier.Text) Then MsgBox(TabLangCur(69) & " " & TextBoxDossier.Text) : Exit Sub
        LotDossier = TextBoxDossier.Text
        LotTitre = TextBoxTitre.Text
        ' The discipline is stored as the text "1" to "4", the same form that Load reads back with
        ' Val.
        LotDiscipline = CStr(ComboDiscipline.SelectedIndex + 1)
        ' Load always checks one radio in each group, so FindIndex finds it and the stored value
        ' is 1 to 3 (1 to 4 for the repechage).
        LotTirage = Array.FindIndex(RadiosTirage, Function(r) r.Checked) + 1
        LotRepêchage = Array.FindIndex(RadiosRepêchage, Function(r) r.Checked) + 1
        ' Every value is written as a string, so the Val-and-clamp logic in Load reads it back for
        ' the next batch.
        My.Computer.Registry.SetValue(MonRegistre, "LotDossier", LotDossier, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "Title", LotTitre, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "Discipline", LotDiscipline, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "LotTirage", CStr(LotTirage), Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue(MonRegistre, "LotRepechage", CStr(LotRepêchage), Microsoft.Win32.RegistryValueKind.String)
        ' DialogResult OK tells the caller that the Lot values have just been set; Cancel leaves
        ' the previous values untouched.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonAnnul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAnnul.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
