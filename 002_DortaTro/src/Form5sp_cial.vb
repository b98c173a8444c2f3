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
    Dim TIRAGEorigin As Integer = 74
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
    ''' The victory boxes and the points boxes of competitor k.
    ''' </summary>
    Private Function CasesVict(ByVal k As Integer) As Integer()
        Dim Tb(NbCombattants - 2) As Integer
        Dim j As Integer
        For j = 0 To NbCombattants - 2
            Tb(j) = 5 * k + 2 + j
        Next
        Return Tb
    End Function

    ''' <summary>
    ''' The pool as one string of 97 fields split by "@", as Form3spécial writes it: the size, the
    ''' ranking in fields 7 to 12, then 14 fields a competitor from field 13 (name, 5 victory
    ''' boxes, victories, 5 points boxes, points, place).
    ''' </summary>
    Public Function ChSavePoule4PourTableauDePoules() As String
        Dim Tb(96) As String
        Dim k, j, Base As Integer
        For j = 0 To 96
            Tb(j) = " "
        Next
        Tb(0) = CStr(NbCombattants)
        For k = 1 To NbCombattants
            Tb(6 + k) = RenvoieCtrl(84 + k, Me).Text
            Base = 13 + 14 * (k - 1)
            Tb(Base) = RenvoieCtrl(k, Me).Text
            For j = 0 To NbCombattants - 2
                Tb(Base + 1 + j) = RenvoieCtrl(CasesVict(k)(j), Me).Text
                Tb(Base + 7 + j) = RenvoieCtrl(CasesVict(k)(j) + 30, Me).Text
            Next
            Tb(Base + 6) = RenvoieCtrl(66 + k, Me).Text
            Tb(Base + 12) = RenvoieCtrl(72 + k, Me).Text
            Tb(Base + 13) = RenvoieCtrl(78 + k, Me).Text
        Next
        Return Join(Tb, "@")
    End Function

    Public Sub RemetDonnéesDeCHDansLesControles(ByVal CH As String)
        Dim Tb() As String = TabFormaté(Split(CH, "@"))
        Dim k, j, Base As Integer
        For k = 1 To NbCombattants
            RenvoieCtrl(84 + k, Me).Text = Tb(6 + k)
            Base = 13 + 14 * (k - 1)
            RenvoieCtrl(k, Me).Text = Tb(Base)
            For j = 0 To NbCombattants - 2
                RenvoieCtrl(CasesVict(k)(j), Me).Text = Tb(Base + 1 + j)
                RenvoieCtrl(CasesVict(k)(j) + 30, Me).Text = Tb(Base + 7 + j)
            Next
            RenvoieCtrl(66 + k, Me).Text = Tb(Base + 6)
            RenvoieCtrl(72 + k, Me).Text = Tb(Base + 12)
            RenvoieCtrl(78 + k, Me).Text = Tb(Base + 13)
        Next
    End Sub

    ''' <summary>
    ''' The boxes of the sheet: names, victory and points boxes, totals, places and ranking.
    ''' </summary>
    Private Function LesCases() As Integer()
        Return New Integer() {1, 2, 3, 4, 5, 7, 8, 9, 10, 12, 13, 14, 15, 17, 18, 19, 20, 22, 23, 24, 25, 27, 28, 29, 30, 37, 38, 39, 40, 42, 43, 44, 45, 47, 48, 49, 50, 52, 53, 54, 55, 57, 58, 59, 60, 67, 68, 69, 70, 71, 73, 74, 75, 76, 77, 79, 80, 81, 82, 83, 85, 86, 87, 88, 89}
    End Function

    Private Sub AffichePanelEnregistré()
        If int_num_de_Poule_en_cours = 0 Then
            For Each n As Integer In LesCases()
                RenvoieCtrl(n, Me).Text = gTab(265 + n)
            Next
        ElseIf Trim(gTab(404 + int_num_de_Poule_en_cours) & "") <> "" Then
            RemetDonnéesDeCHDansLesControles(gTab(404 + int_num_de_Poule_en_cours))
        End If
    End Sub

    Private Sub SauvePanel()
        If int_num_de_Poule_en_cours = 0 Then
            For Each n As Integer In LesCases()
                gTab(265 + n) = RenvoieCtrl(n, Me).Text
            Next
        Else
            gTab(404 + int_num_de_Poule_en_cours) = ChSavePoule4PourTableauDePoules()
        End If
    End Sub

    Private Sub RangeDonDansTab5DRresults(ByVal NoMatch As Integer)
        Tab5DRresults(NoMatch - 1, 0) = NomduRouge
        Tab5DRresults(NoMatch - 1, 1) = NomDuBlanc
        Select Case NomDuVainqueur
            Case NomduRouge
                Tab5DRresults(NoMatch - 1, 2) = "1" : Tab5DRresults(NoMatch - 1, 3) = "0"
            Case NomDuBlanc
                Tab5DRresults(NoMatch - 1, 2) = "0" : Tab5DRresults(NoMatch - 1, 3) = "1"
            Case Else
                Exit Sub
        End Select
        Tab5DRresults(NoMatch - 1, 4) = PointsDuVainqueur
        Tab5DRresults(NoMatch - 1, 5) = PointsDuPerdant
        If int_num_de_Poule_en_cours = 0 Then
            SauveResultsDsgTab(Tab5DRresults)
        Else
            SaveFeuilleDeMatchePOULE_DE_TAB_noPoule_noMatch(int_num_de_Poule_en_cours, NoMatch)
        End If
        ScanPourX(Poule5AvanceText, Me)
        SauvePanel()
        SauvegardeDuFichierChp()
        If RemoteActif Then FrmTempPublic2.BoutNetW()
    End Sub

    Private Sub Lab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click, Lab2.Click, Lab3.Click, Lab4.Click, Lab5.Click, Lab6.Click, Lab7.Click, Lab8.Click, Lab9.Click, Lab10.Click
        Dim NoMatch As Integer = ExtrNb(sender.Name)
        If int_num_de_Poule_en_cours > 0 Then RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, NoMatch)
        LanceMatchPoule(NoMatch, Me, Poule5AvanceText)
        RangeDonDansTab5DRresults(NoMatch)
    End Sub

    ''' <summary>
    ''' Ranks the pool as Form4spécial does: victories and points summed, then the ranking sorted on
    ''' victories, full ippons and points, the bout between two level on victories deciding;
    ''' places 0 (ex aequo) give "nc".
    ''' </summary>
    Private Sub CalcSP()
        Dim k, j As Integer
        Dim Tb(NbCombattants - 1, 3) As String
        Dim strPlace As String = ""
        For k = 1 To NbCombattants
            Dim V() As Integer = CasesVict(k)
            RenvoieCtrl(66 + k, Me).Text = CalcS(Me, NbCombattants - 1, V(0), If(NbCombattants > 2, V(1), 0), If(NbCombattants > 3, V(2), 0), If(NbCombattants > 4, V(3), 0), If(NbCombattants > 5, V(4), 0), 0)
            RenvoieCtrl(72 + k, Me).Text = CalcS(Me, NbCombattants - 1, V(0) + 30, If(NbCombattants > 2, V(1) + 30, 0), If(NbCombattants > 3, V(2) + 30, 0), If(NbCombattants > 4, V(3) + 30, 0), If(NbCombattants > 5, V(4) + 30, 0), 0)
            Tb(k - 1, 0) = RenvoieCtrl(k, Me).Text
            Tb(k - 1, 1) = RenvoieCtrl(66 + k, Me).Text
            Dim FI As Integer = 0
            For j = 0 To NbCombattants - 2
                If InStr(RenvoieCtrl(V(j) + 30, Me).Text, "FI") <> 0 Then FI += 1
            Next
            Tb(k - 1, 2) = CStr(FI)
            Tb(k - 1, 3) = RenvoieCtrl(72 + k, Me).Text
        Next
        TrieTabDécisionPouleParNbDeVictoires(Tb)
        Met1VictDePlusAuVainqDeMemeNiveau(Tb)
        For k = 1 To NbCombattants
            RenvoieCtrl(78 + k, Me).Text = chPlaceDuNom(Tb, RenvoieCtrl(k, Me).Text)
            strPlace &= Trim(RenvoieCtrl(78 + k, Me).Text)
        Next
        strPlace = Met0auxDoublés(strPlace)
        For k = 85 To 84 + NbCombattants
            RenvoieCtrl(k, Me).Text = ""
        Next
        For k = 1 To NbCombattants
            Dim Pl As Integer = CInt(Val(Mid(strPlace, k, 1)))
            If Pl = 0 Then
                RenvoieCtrl(84 + k, Me).Text = "nc"
            Else
                RenvoieCtrl(84 + Pl, Me).Text = SortieDePoule(RenvoieCtrl(k, Me).Text)
            End If
        Next
        For k = 85 To 84 + NbCombattants
            If Trim(RenvoieCtrl(k, Me).Text) = "" Then RenvoieCtrl(k, Me).Text = "nc"
        Next
        SauvePanel()
    End Sub

    Private Sub LabCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabCalc.Click
        CalcSP()
    End Sub

    Private Sub LabClasAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabClasAide.Click
        Dim frmClassAide As New FrmClass()
        frmClassAide.ShowDialog()
        frmClassAide.Dispose()
    End Sub

    Public Sub Form5spécial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim k As Integer
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Me.Tag) = "loaded")
        Me.Hide()
        AjusteAffichageTabs(Me)
        If Len(strCodeDuTableauDePoulesEnCours) > 0 And int_num_de_Poule_en_cours > 0 Then
            TypTabDePoules = True
            Me.Text = NomCat & " - " & int_num_de_Poule_en_cours & " / " & Len(strCodeDuTableauDePoulesEnCours) & "  ( " & LibelléCourt() & " ) "
        Else
            Me.Text = NomCat & " - " & Title
        End If
        TIRAGEorigin = intINDtirage()
        If OuvertEnRéseau Then ButRéseau.Visible = True
        For Each n As Integer In LesCases()
            TabCtrls(n) = RenvoieCtrl(n, Me)
        Next
        Poule = True
        LabClassement.Text = TabLangCur(52)
        LabNom.Text = TabLangCur(104)
        LabCalc.Text = TabLangCur(138)
        EffaceCTRLTEXTES(Me)
        AffichePanelEnregistré()
        ChargegTabresults(Tab5DRresults)
        For k = 1 To NbCombattants
            RenvoieCtrl(k, Me).Text = gTab(TIRAGEorigin + k - 1)
        Next
        ScanPourX(Poule5AvanceText, Me)
        If Not boolImpMultiPoules Then
            If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
            TextBox1.Focus()
            TextBox1.SelectionLength = 0
        End If
        If boolJudoRegleINT Then PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Me)
    End Sub

    Private Sub Form5spécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim k As Integer
        SauvePanel()
        If int_num_de_Poule_en_cours = 0 Then
            For k = 1 To NbCombattants
                gTab(1499 + k) = RenvoieCtrl(84 + k, Me).Text
            Next
        End If
        SavegTabDnsFich()
        Poule = False
        If int_num_de_Poule_en_cours > 0 Then
            strPremierDeLaPouleEnCours = TextBox85.Text
            tabstrClassementDeLaPouleEnCours(int_num_de_Poule_en_cours) = ""
            For k = 1 To NbCombattants
                tabstrClassementDeLaPouleEnCours(int_num_de_Poule_en_cours) &= If(k > 1, vbCr, "") & k & " - " & RenvoieCtrl(84 + k, Me).Text
            Next
        End If
    End Sub

    Private Sub Form5spécial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                If My.Forms.m_FormLoupe Is Nothing Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select
    End Sub

    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        MetFichDansgTab(gPthFichCat)
        Form5spécial_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the pool (Report5), straight to the printer while a table of pools prints its pools.
    ''' </summary>
    Public Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        Dim i As Integer
        If ModeEssai Then MsgBox(TabLangCur(210)) : Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Dim Rept As New Report5
        EffaceDonnéesDsReport(Rept)
        TextesTradReportTab5(Rept)
        For i = 0 To UBound(CasesImpression, 1)
            MetChDansItem(RenvoieCtrl(CasesImpression(i, 0), Me).Text, CasesImpression(i, 1), Rept)
        Next
        If boolImpMultiPoules Then
            Rept.PrintToPrinter(1, False, 0, 0)
        Else
            Dim Frm As New Form2
            Frm.CrystalReportViewer1.ReportSource = Rept
            Frm.ShowDialog()
            Cursor.Current = Cursors.Default
        End If
        Rept.Dispose()
    End Sub

End Class
