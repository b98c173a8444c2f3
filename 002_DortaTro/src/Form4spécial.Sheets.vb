''' <summary>
''' Members of Form4spécial (pool of 4 of a table of pools, or the table "40") that its code
''' calls and no file held, after Form3spécial, the pool of 3.
''' </summary>
Partial Public Class Form4spécial

    Dim TIRAGEorigin As Integer = 74
    ''' <summary>
    ''' Results of the bouts of the pool being played (6 bouts, 6 columns as Tab3DRresults).
    ''' </summary>
    Protected Tab4DRresults(5, 5) As String

    Public Sub New()
        ' One row per bout (1-2, 3-4, 1-3, 2-4, 4-1, 2-3, the order of the print): the two name
        ' boxes, their two victory boxes, then their two points boxes. Each competitor's victory
        ' boxes follow his bouts: 7 to 9 for the first, 12 to 14, 17 to 19, 22 to 24; points 30
        ' further.
        Poule4AvanceText = New Integer(,) {{1, 2, 7, 12, 37, 42}, {3, 4, 17, 22, 47, 52}, {1, 3, 8, 18, 38, 48},
                                           {2, 4, 13, 23, 43, 53}, {4, 1, 24, 9, 54, 39}, {2, 3, 14, 19, 44, 49}}
        InitializeComponent()
        AddHandler Me.Load, AddressOf Form4spécial_Load
        AddHandler Me.KeyUp, AddressOf Form4spécial_KeyUp
    End Sub

    ''' <summary>
    ''' Pool n is stored at gTab(404 + n); a blank entry leaves the cleared boxes as they are.
    ''' </summary>
    Private Sub AffichePanelEnregistré()
        Dim strPouleCH As String = gTab(404 + int_num_de_Poule_en_cours)
        If Trim(strPouleCH & "") <> "" Then RemetDonnéesDeCHDansLesControles(strPouleCH)
    End Sub

    ''' <summary>
    ''' As the pool of 3: the points go back from points to scores, the pool and the file are
    ''' saved, and the ranking is left for the table of pools.
    ''' </summary>
    Private Sub Form4spécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Len(TextBox37.Text) < 4 And gTab(5) = "1" Then FlipPointsMil2Pts()
        SauvePanel()
        SavegTabDnsFich()
        Poule = False
        strPremierDeLaPouleEnCours = TextBox85.Text
        tabstrClassementDeLaPouleEnCours(int_num_de_Poule_en_cours) = "1 - " & TextBox85.Text & vbCr &
            "2 - " & TextBox86.Text & vbCr & "3 - " & TextBox87.Text & vbCr & "4 - " & TextBox88.Text
    End Sub

End Class
