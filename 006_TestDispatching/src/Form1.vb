''' <summary>
''' Fenêtre principale : on y tape le titre, la langue, le nombre de tapis et les catégories avec
''' leurs temps ; Répartir les répartit sur les tapis et ouvre l'écran FormRepartN correspondant.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxLangue.SelectedIndex = 0
        ComboBoxNbTapis.SelectedIndex = 1
    End Sub

    Private Sub ButtonRépartir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRépartir.Click
        Dim Catégories As New List(Of String)
        Langue = ComboBoxLangue.Text
        ' Chaque ligne non vide est une catégorie "<nom> : <H>h <MM> min.", remise à ce format.
        For Each Ligne As String In TextBoxCatégories.Lines
            If Trim(Ligne) = "" Then Continue For
            If InStr(Ligne, ":") = 0 Then
                MsgBox(If(Langue = "FR", "Catégorie sans temps : ", "Category without a time: ") & Ligne, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Catégories.Add(ChangeTempsDansStrCH1avecIntTps(Ligne, strRetourneTpsDeTableauChEnIntMinutes(Ligne)))
        Next
        TitreDeLaCompétition = TextBoxTitre.Text
        RépartitSurLesTapis(Catégories.ToArray(), CInt(ComboBoxNbTapis.Text))
        Dim Ecran As Form = EcranDeRépartition(intNbTapis, CheckBoxSalle.Checked)
        Me.Hide()
        Ecran.ShowDialog()
        Me.Show()
        Ecran.Dispose()
    End Sub

    ''' <summary>L'écran de N tapis ; pour 4, 5 et 6 tapis, Salle choisit la disposition en salle (bis).</summary>
    Friend Function EcranDeRépartition(ByVal NbTapis As Integer, ByVal Salle As Boolean) As Form
        Select Case NbTapis
            Case 1 : Return New FormRepart1
            Case 2 : Return New FormRepart2
            Case 3 : Return New FormRepart3
            Case 4 : Return If(Salle, CType(New FormRepart4bis, Form), New FormRepart4)
            Case 5 : Return If(Salle, CType(New FormRepart5bis, Form), New FormRepart5)
            Case 6 : Return If(Salle, CType(New FormRepart6bis, Form), New FormRepart6)
            Case Else : Return New FormRepart8
        End Select
    End Function

    Private Sub ButtonAide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAide.Click
        Langue = ComboBoxLangue.Text
        Dim Aide As New FormMainAide
        Aide.ShowDialog()
        Aide.Dispose()
    End Sub

    Private Sub ButtonAPropos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAPropos.Click
        Langue = ComboBoxLangue.Text
        Dim APropos As New FrmApropos
        APropos.ShowDialog()
        APropos.Dispose()
    End Sub
End Class
