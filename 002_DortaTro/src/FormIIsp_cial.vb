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
    Dim TIRAGEorigin As Integer = 74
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
        Return New Integer() {1, 2, 7, 12, 37, 42, 67, 68, 73, 74, 79, 80, 85, 86}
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

    Private Sub RangeDonDansTab2DRresults(ByVal NoMatch As Integer)
        Tab2DRresults(NoMatch - 1, 0) = NomduRouge
        Tab2DRresults(NoMatch - 1, 1) = NomDuBlanc
        Select Case NomDuVainqueur
            Case NomduRouge
                Tab2DRresults(NoMatch - 1, 2) = "1" : Tab2DRresults(NoMatch - 1, 3) = "0"
            Case NomDuBlanc
                Tab2DRresults(NoMatch - 1, 2) = "0" : Tab2DRresults(NoMatch - 1, 3) = "1"
            Case Else
                Exit Sub
        End Select
        Tab2DRresults(NoMatch - 1, 4) = PointsDuVainqueur
        Tab2DRresults(NoMatch - 1, 5) = PointsDuPerdant
        If int_num_de_Poule_en_cours = 0 Then
            SauveResultsDsgTab(Tab2DRresults)
        Else
            SaveFeuilleDeMatchePOULE_DE_TAB_noPoule_noMatch(int_num_de_Poule_en_cours, NoMatch)
        End If
        ScanPourX(Poule2AvanceText, Me)
        SauvePanel()
        SauvegardeDuFichierChp()
        If RemoteActif Then FrmTempPublic2.BoutNetW()
    End Sub

    Private Sub Lab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click
        Dim NoMatch As Integer = ExtrNb(sender.Name)
        If int_num_de_Poule_en_cours > 0 Then RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, NoMatch)
        LanceMatchPoule(NoMatch, Me, Poule2AvanceText)
        RangeDonDansTab2DRresults(NoMatch)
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

    Public Sub FormIIspécial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        ChargegTabresults(Tab2DRresults)
        For k = 1 To NbCombattants
            RenvoieCtrl(k, Me).Text = gTab(TIRAGEorigin + k - 1)
        Next
        ScanPourX(Poule2AvanceText, Me)
        If Not boolImpMultiPoules Then
            If Recharge Then Me.Show() : Me.WindowState = FormWindowState.Normal : Me.WindowState = FormWindowState.Maximized
            TextBox1.Focus()
            TextBox1.SelectionLength = 0
        End If
        If boolJudoRegleINT Then PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Me)
    End Sub

    Private Sub FormIIspécial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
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

    Private Sub FormIIspécial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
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
        FormIIspécial_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the pool (Report2), straight to the printer while a table of pools prints its pools.
    ''' </summary>
    Public Sub PictPrintIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        Dim i As Integer
        If ModeEssai Then MsgBox(TabLangCur(210)) : Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Dim Rept As New Report2
        EffaceDonnéesDsReport(Rept)
        TextesTradReportTab2(Rept)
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
