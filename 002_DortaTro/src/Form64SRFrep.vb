' Repechage sheet of Form64SRF (missing from every part): it holds the repechage boxes that the
' rows of bouts 63, 64, 65, 66, 67, 68, 69, 70 in Form64SRF's bracket table name, and runs those bouts.
Partial Public Class Form64SRFrep
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The main sheet's table (TabMAINbisAvanceText, set by its Load): rows of the repechage bouts
    ''' name boxes of this form, so the prints look them up here by bout number.
    ''' </summary>
    Friend Tab64SRFrepAvanceText(,) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form64SRFrep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Mono rend désactivée une form déjà montrée (Show) puis cachée quand elle revient par ShowDialog : le bouton Repêchage l'active à chaque affichage.
        AddHandler Me.VisibleChanged, Sub() If Me.Visible Then Me.Enabled = True
        Tab64SRFrepAvanceText = TabMAINbisAvanceText
        ' TabCtrls2(n) is box n, cleared by the main sheet after this first Show.
        TabCtrls2(1) = TextBox1
        TabCtrls2(2) = TextBox2
        TabCtrls2(3) = TextBox3
        TabCtrls2(4) = TextBox4
        TabCtrls2(5) = TextBox5
        TabCtrls2(6) = TextBox6
        TabCtrls2(7) = TextBox7
        TabCtrls2(8) = TextBox8
        TabCtrls2(9) = TextBox9
        TabCtrls2(10) = TextBox10
        TabCtrls2(11) = TextBox11
        TabCtrls2(12) = TextBox12
        TabCtrls2(13) = TextBox13
        TabCtrls2(14) = TextBox14
        TabCtrls2(15) = TextBox15
        TabCtrls2(16) = TextBox16
        TabCtrls2(17) = TextBox17
        TabCtrls2(18) = TextBox18
        TabCtrls2(19) = TextBox19
        TabCtrls2(20) = TextBox20
        TabCtrls2(21) = TextBox21
        TabCtrls2(22) = TextBox22
        TabCtrls2(23) = TextBox23
        TabCtrls2(24) = TextBox24
        TabCtrls2(25) = TextBox25
        TabCtrls2(26) = TextBox26
        ButtonTableau.Text = TabLangCur(38)
        Me.Text = NomCat & " - " & TabLangCur(136)
    End Sub

    ''' <summary>
    ''' Box n shows gTab(591 + n), after the main sheet's boxes (266 to 591).
    ''' </summary>
    Friend Sub AffichePanelEnregistré()
        Dim i As Integer
        For i = 1 To 26
            RenvoieCtrl(i, Me).Text = gTab(591 + i)
        Next
    End Sub

    Friend Sub SauvePanel()
        Dim i As Integer
        For i = 1 To 26
            gTab(591 + i) = Me.Controls("TextBox" & i).Text
        Next
    End Sub

    ''' <summary>
    ''' A repechage bout: its boxes are on this form, the winner goes on up the repechage.
    ''' </summary>
    Private Sub LabelRep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label63.Click, Label64.Click, Label65.Click, Label66.Click, Label67.Click, Label68.Click, Label69.Click, Label70.Click
        Dim NoMatch As Integer = ExtrNb(sender.Name)
        LanceMatchNo(NoMatch, Me, Me, TabMAINbisAvanceText, False, 0, 0, 0, 0, 0)
        If MatchAnnulé Then
            MatchAnnulé = False
            Exit Sub
        End If
        Tab64SRFresults(NoMatch - 1, 0) = NomduRouge
        Tab64SRFresults(NoMatch - 1, 1) = NomDuBlanc
        Tab64SRFresults(NoMatch - 1, 2) = NomDuVainqueur
        Tab64SRFresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsDsgTab(Tab64SRFresults)
        SauvePanel()
        SavegTabDnsFich()
    End Sub

    Private Sub TextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, TextBox26.DoubleClick
        ' The box moves to the winner box of its bout, as in the main sheet.
        Dim i As Integer
        Dim n As Integer = ExtrNb(sender.Name)
        For Each i In New Integer() {62, 63, 64, 65, 66, 67, 68, 69}
            If TabMAINbisAvanceText(i, 0) = n Or TabMAINbisAvanceText(i, 1) = n Then
                RenvoieCtrl(TabMAINbisAvanceText(i, 2), Me).Text = sender.Text
                SauvePanel()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub ButtonTableau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTableau.Click
        SauvePanel()
        Me.Hide()
    End Sub

    Private Sub Form64SRFrep_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then ButtonTableau_Click(sender, e)
    End Sub
End Class
