' Repechage sheet of Form64SRF (missing from every part): it holds the repechage boxes that the
' rows of bouts 63, 64, 65, 66, 67, 68, 69, 70 in Form64SRF's bracket table name, and runs those bouts.
Partial Public Class Form64SRFrep
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The main sheet's table (TabMAINbisAvanceText, set by its Load): rows of the repechage bouts
    ''' name boxes of this form, so the prints look them up here by bout number.
    ''' </summary>
    Friend Tab64SRFrepAvanceText(,) As Integer

    ''' <summary>
    ''' The boxes of this sheet, and the rows of its bouts in the main sheet's table.
    ''' </summary>
    Const NbCases As Integer = 26
    Private LignesRep() As Integer = {62, 63, 64, 65, 66, 67, 68, 69}

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form64SRFrep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tab64SRFrepAvanceText = TabMAINbisAvanceText
        ChargeFeuilleRep(Me, NbCases)
    End Sub

    ''' <summary>
    ''' Box n shows gTab(591 + n), after the main sheet's boxes (266 to 591).
    ''' </summary>
    Friend Sub AffichePanelEnregistré()
        AffichePanelRep(Me, NbCases)
    End Sub

    Friend Sub SauvePanel()
        SauvePanelRep(Me, NbCases)
    End Sub

    ''' <summary>
    ''' A repechage bout: its boxes are on this form, the winner goes on up the repechage.
    ''' </summary>
    Private Sub LabelRep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label63.Click, Label64.Click, Label65.Click, Label66.Click, Label67.Click, Label68.Click, Label69.Click, Label70.Click
        MatchDeRep(Me, NbCases, Tab64SRFresults, ExtrNb(sender.Name))
    End Sub

    Private Sub TextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, TextBox26.DoubleClick
        ' The box moves to the winner box of its bout, as in the main sheet.
        BoiteRepDoubleClic(Me, NbCases, LignesRep, sender)
    End Sub

    Private Sub ButtonTableau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTableau.Click
        SauvePanel()
        Me.Hide()
    End Sub

    Private Sub Form64SRFrep_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then ButtonTableau_Click(sender, e)
    End Sub
End Class
