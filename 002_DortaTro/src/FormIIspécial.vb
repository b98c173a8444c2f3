''' <summary>
''' Pool sheet of 2 (missing from every part), written after Form3spécial and Form4spécial: the
''' pool of a table of pools (int_num_de_Poule_en_cours, stored at gTab(404 + pool) as they do) or,
''' for the table "20", the whole category (boxes at gTab(265 + box), where the prints read them).
''' Boxes: names 1 to 2; competitor k's victory boxes 5k + 2 on (one a bout, in the order of
''' his bouts) and points boxes 30 further; totals 67 and 73 on, places 79 on, ranking 85 on.
''' </summary>
Partial Public Class FormIIspécial
    Inherits System.Windows.Forms.Form

    Const NbCombattants As Integer = 2
    ''' <summary>
    ''' One row per bout: the two name boxes, their two victory boxes, their two points boxes.
    ''' </summary>
    Protected Poule2AvanceText(,) As Integer = {{1, 2, 7, 12, 37, 42}}
    Protected Tab2DRresults(0, 5) As String
    ''' <summary>
    ''' The print: box, report item.
    ''' </summary>
    Private CasesImpression(,) As Integer = {{1, 4}, {2, 7}, {85, 10}, {86, 11}, {37, 13}, {42, 14}}

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The boxes of the sheet: names, victory and points boxes, totals, places and ranking.
    ''' </summary>
    Private Function LesCases() As Integer()
        Return New Integer() {1, 2, 7, 12, 37, 42, 67, 68, 73, 74, 79, 80, 85, 86}
    End Function

    ''' <summary>
    ''' The pool as one string, as Form3spécial writes it (ModFeuillesCommunes.ChSavePoule).
    ''' </summary>
    Public Function ChSavePoule4PourTableauDePoules() As String
        Return ChSavePoule(Me, NbCombattants)
    End Function

    Public Sub RemetDonnéesDeCHDansLesControles(ByVal CH As String)
        RemetPouleDansLesControles(Me, NbCombattants, CH)
    End Sub

    Private Sub Lab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click
        MatchDePoule(Me, NbCombattants, LesCases(), Poule2AvanceText, Tab2DRresults, ExtrNb(sender.Name))
    End Sub

    Private Sub LabCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabCalc.Click
        CalcSPPoule(Me, NbCombattants, LesCases())
    End Sub

    Private Sub LabClasAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabClasAide.Click
        AideClassementPoule()
    End Sub

    Public Sub FormIIspécial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChargeFeuillePoule(Me, NbCombattants, LesCases(), Poule2AvanceText, Tab2DRresults)
    End Sub

    Private Sub FormIIspécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FermeFeuillePoule(Me, NbCombattants, LesCases())
    End Sub

    Private Sub FormIIspécial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ToucheFeuillePoule(Me, e)
    End Sub

    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        MetFichDansgTab(gPthFichCat)
        FormIIspécial_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the pool (Report2).
    ''' </summary>
    Public Sub PictPrintIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        ImprimePoule(Of Report2)(Me, AddressOf TextesTradReportTab2, CasesImpression)
    End Sub

End Class
