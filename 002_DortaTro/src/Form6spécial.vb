''' <summary>
''' Pool sheet of 6 (missing from every part), written after Form3spécial and Form4spécial: the
''' pool of a table of pools (int_num_de_Poule_en_cours, stored at gTab(404 + pool) as they do) or,
''' for the table "61", the whole category (boxes at gTab(265 + box), where the prints read them).
''' Boxes: names 1 to 6; competitor k's victory boxes 5k + 2 on (one a bout, in the order of
''' his bouts) and points boxes 30 further; totals 67 and 73 on, places 79 on, ranking 85 on.
''' </summary>
Partial Public Class Form6spécial
    Inherits System.Windows.Forms.Form

    Const NbCombattants As Integer = 6
    ''' <summary>
    ''' One row per bout: the two name boxes, their two victory boxes, their two points boxes.
    ''' </summary>
    Protected Poule6AvanceText(,) As Integer = {{1, 2, 7, 12, 37, 42}, {3, 4, 17, 22, 47, 52}, {5, 6, 27, 32, 57, 62}, {3, 1, 18, 8, 48, 38}, {2, 4, 13, 23, 43, 53}, {6, 3, 33, 19, 63, 49}, {4, 5, 24, 28, 54, 58}, {1, 6, 9, 34, 39, 64}, {2, 3, 14, 20, 44, 50}, {5, 1, 29, 10, 59, 40}, {6, 2, 35, 15, 65, 45}, {1, 4, 11, 25, 41, 55}, {2, 5, 16, 30, 46, 60}, {4, 6, 26, 36, 56, 66}, {5, 3, 31, 21, 61, 51}}
    Protected Tab6DRresults(14, 5) As String
    ''' <summary>
    ''' The print: box, report item.
    ''' </summary>
    Private CasesImpression(,) As Integer = {{1, 102}, {2, 103}, {3, 104}, {4, 105}, {5, 106}, {6, 107}, {7, 108}, {37, 138}, {12, 113}, {42, 143}, {17, 118}, {47, 148}, {22, 123}, {52, 153}, {27, 128}, {57, 158}, {32, 133}, {62, 163}, {8, 109}, {38, 139}, {18, 119}, {48, 149}, {13, 114}, {43, 144}, {23, 124}, {53, 154}, {19, 120}, {49, 150}, {33, 134}, {63, 164}, {24, 125}, {54, 155}, {28, 129}, {58, 159}, {9, 110}, {39, 140}, {34, 135}, {64, 165}, {14, 115}, {44, 145}, {20, 121}, {50, 151}, {10, 111}, {40, 141}, {29, 130}, {59, 160}, {15, 116}, {45, 146}, {35, 136}, {65, 166}, {11, 112}, {41, 142}, {25, 126}, {55, 156}, {16, 117}, {46, 147}, {30, 131}, {60, 161}, {26, 127}, {56, 157}, {36, 137}, {66, 167}, {21, 122}, {51, 152}, {31, 132}, {61, 162}, {67, 168}, {73, 174}, {68, 169}, {74, 175}, {69, 170}, {75, 176}, {70, 171}, {76, 177}, {71, 172}, {77, 178}, {72, 173}, {78, 179}, {79, 180}, {80, 181}, {81, 182}, {82, 183}, {83, 184}, {84, 185}, {85, 186}, {86, 187}, {87, 188}, {88, 189}, {89, 190}, {90, 191}}

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The boxes of the sheet: names, victory and points boxes, totals, places and ranking.
    ''' </summary>
    Private Function LesCases() As Integer()
        Return New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 88, 89, 90}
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

    Private Sub Lab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click, Lab2.Click, Lab3.Click, Lab4.Click, Lab5.Click, Lab6.Click, Lab7.Click, Lab8.Click, Lab9.Click, Lab10.Click, Lab11.Click, Lab12.Click, Lab13.Click, Lab14.Click, Lab15.Click
        MatchDePoule(Me, NbCombattants, LesCases(), Poule6AvanceText, Tab6DRresults, ExtrNb(sender.Name))
    End Sub

    Private Sub LabCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabCalc.Click
        CalcSPPoule(Me, NbCombattants, LesCases())
    End Sub

    Private Sub LabClasAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabClasAide.Click
        AideClassementPoule()
    End Sub

    Public Sub Form6spécial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChargeFeuillePoule(Me, NbCombattants, LesCases(), Poule6AvanceText, Tab6DRresults)
    End Sub

    Private Sub Form6spécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FermeFeuillePoule(Me, NbCombattants, LesCases())
    End Sub

    Private Sub Form6spécial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ToucheFeuillePoule(Me, e)
    End Sub

    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        MetFichDansgTab(gPthFichCat)
        Form6spécial_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the pool (Report6).
    ''' </summary>
    Public Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        ImprimePoule(Of Report6)(Me, AddressOf TextesTradReportTab6, CasesImpression)
    End Sub

End Class
