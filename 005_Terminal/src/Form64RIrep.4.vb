Partial Public Class Form64RIrep
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' À l'ouverture : le panel enregistré dans gTab, puis la mise à l'échelle des tableaux.
    ''' </summary>
    Private Sub Form64RIrep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        AffichePanelEnregistré()
        AjusteAffichageTabs(Me)
        Me.Text = NomCat & " - " & TabLangCur(136)
        'Mono rend désactivée une form déjà montrée (Show) puis cachée quand elle revient par ShowDialog : le bouton Repêchage l'active à chaque affichage.
        AddHandler Me.VisibleChanged, Sub() If Me.Visible Then Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Echap ramène au tableau principal, comme le bouton Tableau.
    ''' </summary>
    Private Sub Form64RIrep_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then ButtonTableau_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Un double clic sur un nom le fait avancer dans la case suivante que donne
    ''' Tab64RIrepAvanceText (colonnes 0 et 1 : les deux cases d'un combat, colonne 2 : la suivante),
    ''' comme TraiteDblClic dans Form64RI.
    ''' </summary>
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, TextBox26.DoubleClick, TextBox27.DoubleClick, TextBox28.DoubleClick, TextBox29.DoubleClick, TextBox30.DoubleClick, TextBox31.DoubleClick, TextBox32.DoubleClick, TextBox33.DoubleClick, TextBox34.DoubleClick
        Dim NuTer As Integer = ExtrNb(sender.name)
        Dim i As Integer
        For i = 0 To UBound(Tab64RIrepAvanceText, 1)
            If Tab64RIrepAvanceText(i, 0) = NuTer Or Tab64RIrepAvanceText(i, 1) = NuTer Then
                RenvoieCtrl(Tab64RIrepAvanceText(i, 2), Me).Text = RenvoieCtrl(NuTer, Me).Text
                Exit For
            End If
        Next
    End Sub

End Class
