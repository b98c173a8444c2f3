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
    Dim TIRAGEorigin As Integer = 74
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
        Return New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 88, 89, 90}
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

    Private Sub RangeDonDansTab6DRresults(ByVal NoMatch As Integer)
        Tab6DRresults(NoMatch - 1, 0) = NomduRouge
        Tab6DRresults(NoMatch - 1, 1) = NomDuBlanc
        Select Case NomDuVainqueur
            Case NomduRouge
                Tab6DRresults(NoMatch - 1, 2) = "1" : Tab6DRresults(NoMatch - 1, 3) = "0"
            Case NomDuBlanc
                Tab6DRresults(NoMatch - 1, 2) = "0" : Tab6DRresults(NoMatch - 1, 3) = "1"
            Case Else
                Exit Sub
        End Select
        Tab6DRresults(NoMatch - 1, 4) = PointsDuVainqueur
        Tab6DRresults(NoMatch - 1, 5) = PointsDuPerdant
        If int_num_de_Poule_en_cours = 0 Then
            SauveResultsDsgTab(Tab6DRresults)
        Else
            SaveFeuilleDeMatchePOULE_DE_TAB_noPoule_noMatch(int_num_de_Poule_en_cours, NoMatch)
        End If
        ScanPourX(Poule6AvanceText, Me)
        SauvePanel()
        SauvegardeDuFichierChp()
        If RemoteActif Then FrmTempPublic2.BoutNetW()
    End Sub

    Private Sub Lab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click, Lab2.Click, Lab3.Click, Lab4.Click, Lab5.Click, Lab6.Click, Lab7.Click, Lab8.Click, Lab9.Click, Lab10.Click, Lab11.Click, Lab12.Click, Lab13.Click, Lab14.Click, Lab15.Click
        Dim NoMatch As Integer = ExtrNb(sender.Name)
        If int_num_de_Poule_en_cours > 0 Then RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, NoMatch)
        LanceMatchPoule(NoMatch, Me, Poule6AvanceText)
        RangeDonDansTab6DRresults(NoMatch)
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

    Public Sub Form6spécial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        ChargegTabresults(Tab6DRresults)
        For k = 1 To NbCombattants
            RenvoieCtrl(k, Me).Text = gTab(TIRAGEorigin + k - 1)
        Next
        ScanPourX(Poule6AvanceText, Me)
        If Not boolImpMultiPoules Then
            If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
            TextBox1.Focus()
            TextBox1.SelectionLength = 0
        End If
        If boolJudoRegleINT Then PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Me)
    End Sub

    Private Sub Form6spécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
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

    Private Sub Form6spécial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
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
        Form6spécial_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the pool (Report6), straight to the printer while a table of pools prints its pools.
    ''' </summary>
    Public Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        Dim i As Integer
        If ModeEssai Then MsgBox(TabLangCur(210)) : Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Dim Rept As New Report6
        EffaceDonnéesDsReport(Rept)
        TextesTradReportTab6(Rept)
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
