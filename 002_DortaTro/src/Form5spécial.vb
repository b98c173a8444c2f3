''' <summary>
''' Pool sheet of 5 (missing from every part), written after Form3spécial and Form4spécial: the
''' pool of a table of pools (int_num_de_Poule_en_cours, stored at gTab(404 + pool) as they do) or,
''' for the table "50", the whole category (boxes at gTab(265 + box), where the prints read them).
''' Boxes: names 1 to 5; competitor k's victory boxes 5k + 2 on (one a bout, in the order of
''' his bouts) and points boxes 30 further; totals 67 and 73 on, places 79 on, ranking 85 on.
''' </summary>
Partial Public Class Form5spécial
    Inherits System.Windows.Forms.Form

    Const NbCombattants As Integer = 5
    ''' <summary>
    ''' One row per bout: the two name boxes, their two victory boxes, their two points boxes.
    ''' </summary>
    Protected Poule5AvanceText(,) As Integer = {{1, 2, 7, 12, 37, 42}, {3, 4, 17, 22, 47, 52}, {5, 1, 27, 8, 57, 38}, {2, 3, 13, 18, 43, 48}, {4, 5, 23, 28, 53, 58}, {1, 3, 9, 19, 39, 49}, {5, 2, 29, 14, 59, 44}, {4, 1, 24, 10, 54, 40}, {3, 5, 20, 30, 50, 60}, {2, 4, 15, 25, 45, 55}}
    Protected Tab5DRresults(9, 5) As String
    ''' <summary>
    ''' The print: box, report item.
    ''' </summary>
    Private CasesImpression(,) As Integer = {{1, 68}, {2, 69}, {3, 70}, {4, 71}, {5, 72}, {7, 73}, {37, 90}, {12, 77}, {42, 94}, {17, 80}, {47, 97}, {22, 84}, {52, 101}, {8, 74}, {38, 91}, {27, 87}, {57, 104}, {13, 85}, {43, 102}, {18, 81}, {48, 98}, {23, 140}, {53, 139}, {28, 78}, {58, 95}, {9, 141}, {39, 142}, {19, 82}, {49, 99}, {14, 86}, {44, 103}, {29, 88}, {59, 105}, {10, 75}, {40, 92}, {24, 145}, {54, 146}, {20, 79}, {50, 96}, {30, 83}, {60, 100}, {15, 76}, {45, 93}, {25, 89}, {55, 106}, {67, 107}, {73, 112}, {68, 108}, {74, 113}, {69, 109}, {75, 114}, {70, 110}, {76, 115}, {71, 111}, {77, 116}, {79, 117}, {80, 118}, {81, 119}, {82, 120}, {83, 121}, {85, 122}, {86, 123}, {87, 124}, {88, 125}, {89, 126}}

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The boxes of the sheet: names, victory and points boxes, totals, places and ranking.
    ''' </summary>
    Private Function LesCases() As Integer()
        Return New Integer() {1, 2, 3, 4, 5, 7, 8, 9, 10, 12, 13, 14, 15, 17, 18, 19, 20, 22, 23, 24, 25, 27, 28, 29, 30, 37, 38, 39, 40, 42, 43, 44, 45, 47, 48, 49, 50, 52, 53, 54, 55, 57, 58, 59, 60, 67, 68, 69, 70, 71, 73, 74, 75, 76, 77, 79, 80, 81, 82, 83, 85, 86, 87, 88, 89}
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

    Private Sub Lab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click, Lab2.Click, Lab3.Click, Lab4.Click, Lab5.Click, Lab6.Click, Lab7.Click, Lab8.Click, Lab9.Click, Lab10.Click
        MatchDePoule(Me, NbCombattants, LesCases(), Poule5AvanceText, Tab5DRresults, ExtrNb(sender.Name))
    End Sub

    Private Sub LabCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabCalc.Click
        CalcSPPoule(Me, NbCombattants, LesCases())
    End Sub

    Private Sub LabClasAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabClasAide.Click
        AideClassementPoule()
    End Sub

    Public Sub Form5spécial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChargeFeuillePoule(Me, NbCombattants, LesCases(), Poule5AvanceText, Tab5DRresults)
    End Sub

    Private Sub Form5spécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FermeFeuillePoule(Me, NbCombattants, LesCases())
    End Sub

    Private Sub Form5spécial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ToucheFeuillePoule(Me, e)
    End Sub

    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        MetFichDansgTab(gPthFichCat)
        Form5spécial_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the pool (Report5).
    ''' </summary>
    Public Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        ImprimePoule(Of Report5)(Me, AddressOf TextesTradReportTab5, CasesImpression)
    End Sub

End Class
