''' <summary>
''' The routines that the pool sheets of 2, 5 and 6 (FormIIspécial, Form5spécial, Form6spécial)
''' share, and those that the repechage sheets Form64DRFrep and Form64SRFrep share. Each sheet
''' keeps its own tables (number of competitors, bout rows, results, boxes, print items) and
''' hands them over with itself.
''' </summary>
Module ModFeuillesCommunes

#Region "Pool sheets of 2, 5 and 6"

    ''' <summary>
    ''' The victory boxes of competitor k (his points boxes are 30 further).
    ''' </summary>
    Function CasesVictPoule(ByVal NbCombattants As Integer, ByVal k As Integer) As Integer()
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
    Function ChSavePoule(ByVal Frm As Form, ByVal NbCombattants As Integer) As String
        Dim Tb(96) As String
        Dim k, j, Base As Integer
        For j = 0 To 96
            Tb(j) = " "
        Next
        Tb(0) = CStr(NbCombattants)
        For k = 1 To NbCombattants
            Tb(6 + k) = RenvoieCtrl(84 + k, Frm).Text
            Base = 13 + 14 * (k - 1)
            Tb(Base) = RenvoieCtrl(k, Frm).Text
            For j = 0 To NbCombattants - 2
                Tb(Base + 1 + j) = RenvoieCtrl(CasesVictPoule(NbCombattants, k)(j), Frm).Text
                Tb(Base + 7 + j) = RenvoieCtrl(CasesVictPoule(NbCombattants, k)(j) + 30, Frm).Text
            Next
            Tb(Base + 6) = RenvoieCtrl(66 + k, Frm).Text
            Tb(Base + 12) = RenvoieCtrl(72 + k, Frm).Text
            Tb(Base + 13) = RenvoieCtrl(78 + k, Frm).Text
        Next
        Return Join(Tb, "@")
    End Function

    Sub RemetPouleDansLesControles(ByVal Frm As Form, ByVal NbCombattants As Integer, ByVal CH As String)
        Dim Tb() As String = TabFormaté(Split(CH, "@"))
        Dim k, j, Base As Integer
        For k = 1 To NbCombattants
            RenvoieCtrl(84 + k, Frm).Text = Tb(6 + k)
            Base = 13 + 14 * (k - 1)
            RenvoieCtrl(k, Frm).Text = Tb(Base)
            For j = 0 To NbCombattants - 2
                RenvoieCtrl(CasesVictPoule(NbCombattants, k)(j), Frm).Text = Tb(Base + 1 + j)
                RenvoieCtrl(CasesVictPoule(NbCombattants, k)(j) + 30, Frm).Text = Tb(Base + 7 + j)
            Next
            RenvoieCtrl(66 + k, Frm).Text = Tb(Base + 6)
            RenvoieCtrl(72 + k, Frm).Text = Tb(Base + 12)
            RenvoieCtrl(78 + k, Frm).Text = Tb(Base + 13)
        Next
    End Sub

    ''' <summary>
    ''' The boxes LesCases of a single pool come from gTab(265 + box), those of a pool of a table of
    ''' pools from its string at gTab(404 + pool).
    ''' </summary>
    Sub AffichePanelPoule(ByVal Frm As Form, ByVal NbCombattants As Integer, ByVal LesCases() As Integer)
        If int_num_de_Poule_en_cours = 0 Then
            For Each n As Integer In LesCases
                RenvoieCtrl(n, Frm).Text = gTab(265 + n)
            Next
        ElseIf Trim(gTab(404 + int_num_de_Poule_en_cours) & "") <> "" Then
            RemetPouleDansLesControles(Frm, NbCombattants, gTab(404 + int_num_de_Poule_en_cours))
        End If
    End Sub

    Sub SauvePanelPoule(ByVal Frm As Form, ByVal NbCombattants As Integer, ByVal LesCases() As Integer)
        If int_num_de_Poule_en_cours = 0 Then
            For Each n As Integer In LesCases
                gTab(265 + n) = RenvoieCtrl(n, Frm).Text
            Next
        Else
            gTab(404 + int_num_de_Poule_en_cours) = ChSavePoule(Frm, NbCombattants)
        End If
    End Sub

    ''' <summary>
    ''' Bout NoMatch of the pool (a click on its label): run through the scoreboard, its result put
    ''' in Results, the boxes and the file saved.
    ''' </summary>
    Sub MatchDePoule(ByVal Frm As Form, ByVal NbCombattants As Integer, ByVal LesCases() As Integer, ByVal AvanceText(,) As Integer, ByVal Results(,) As String, ByVal NoMatch As Integer)
        If int_num_de_Poule_en_cours > 0 Then RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, NoMatch)
        LanceMatchPoule(NoMatch, Frm, AvanceText)
        Results(NoMatch - 1, 0) = NomduRouge
        Results(NoMatch - 1, 1) = NomDuBlanc
        Select Case NomDuVainqueur
            Case NomduRouge
                Results(NoMatch - 1, 2) = "1" : Results(NoMatch - 1, 3) = "0"
            Case NomDuBlanc
                Results(NoMatch - 1, 2) = "0" : Results(NoMatch - 1, 3) = "1"
            Case Else
                Exit Sub
        End Select
        Results(NoMatch - 1, 4) = PointsDuVainqueur
        Results(NoMatch - 1, 5) = PointsDuPerdant
        If int_num_de_Poule_en_cours = 0 Then
            SauveResultsDsgTab(Results)
        Else
            SaveFeuilleDeMatchePOULE_DE_TAB_noPoule_noMatch(int_num_de_Poule_en_cours, NoMatch)
        End If
        ScanPourX(AvanceText, Frm)
        SauvePanelPoule(Frm, NbCombattants, LesCases)
        SauvegardeDuFichierChp()
        If RemoteActif Then FrmTempPublic2.BoutNetW()
    End Sub

    ''' <summary>
    ''' Ranks the pool as Form4spécial does: victories and points summed, then the ranking sorted on
    ''' victories, full ippons and points, the bout between two level on victories deciding;
    ''' places 0 (ex aequo) give "nc".
    ''' </summary>
    Sub CalcSPPoule(ByVal Frm As Form, ByVal NbCombattants As Integer, ByVal LesCases() As Integer)
        Dim k, j As Integer
        Dim Tb(NbCombattants - 1, 3) As String
        Dim strPlace As String = ""
        For k = 1 To NbCombattants
            Dim V() As Integer = CasesVictPoule(NbCombattants, k)
            RenvoieCtrl(66 + k, Frm).Text = CalcS(Frm, NbCombattants - 1, V(0), If(NbCombattants > 2, V(1), 0), If(NbCombattants > 3, V(2), 0), If(NbCombattants > 4, V(3), 0), If(NbCombattants > 5, V(4), 0), 0)
            RenvoieCtrl(72 + k, Frm).Text = CalcS(Frm, NbCombattants - 1, V(0) + 30, If(NbCombattants > 2, V(1) + 30, 0), If(NbCombattants > 3, V(2) + 30, 0), If(NbCombattants > 4, V(3) + 30, 0), If(NbCombattants > 5, V(4) + 30, 0), 0)
            Tb(k - 1, 0) = RenvoieCtrl(k, Frm).Text
            Tb(k - 1, 1) = RenvoieCtrl(66 + k, Frm).Text
            Dim FI As Integer = 0
            For j = 0 To NbCombattants - 2
                If InStr(RenvoieCtrl(V(j) + 30, Frm).Text, "FI") <> 0 Then FI += 1
            Next
            Tb(k - 1, 2) = CStr(FI)
            Tb(k - 1, 3) = RenvoieCtrl(72 + k, Frm).Text
        Next
        TrieTabDécisionPouleParNbDeVictoires(Tb)
        Met1VictDePlusAuVainqDeMemeNiveau(Tb)
        For k = 1 To NbCombattants
            RenvoieCtrl(78 + k, Frm).Text = chPlaceDuNom(Tb, RenvoieCtrl(k, Frm).Text)
            strPlace &= Trim(RenvoieCtrl(78 + k, Frm).Text)
        Next
        strPlace = Met0auxDoublés(strPlace)
        For k = 85 To 84 + NbCombattants
            RenvoieCtrl(k, Frm).Text = ""
        Next
        For k = 1 To NbCombattants
            Dim Pl As Integer = CInt(Val(Mid(strPlace, k, 1)))
            If Pl = 0 Then
                If Trim(RenvoieCtrl(84 + k, Frm).Text) = "" Then RenvoieCtrl(84 + k, Frm).Text = "nc"
            Else
                RenvoieCtrl(84 + Pl, Frm).Text = SortieDePoule(RenvoieCtrl(k, Frm).Text)
            End If
        Next
        For k = 85 To 84 + NbCombattants
            If Trim(RenvoieCtrl(k, Frm).Text) = "" Then RenvoieCtrl(k, Frm).Text = "nc"
        Next
        SauvePanelPoule(Frm, NbCombattants, LesCases)
    End Sub

    Sub AideClassementPoule()
        Dim frmClassAide As New FrmClass()
        frmClassAide.ShowDialog()
        frmClassAide.Dispose()
    End Sub

    ''' <summary>
    ''' The Load of a pool sheet (also run again by its network button and by the prints).
    ''' </summary>
    Sub ChargeFeuillePoule(ByVal Frm As Form, ByVal NbCombattants As Integer, ByVal LesCases() As Integer, ByVal AvanceText(,) As Integer, ByVal Results(,) As String)
        Dim k As Integer
        ' On the first load ShowDialog shows the form: Mono never returns from a Show here once
        ' AjusteAffichageTabs has maximized it.
        Dim Recharge As Boolean = (CStr(Frm.Tag) = "loaded")
        Frm.Hide()
        AjusteAffichageTabs(Frm)
        If Len(strCodeDuTableauDePoulesEnCours) > 0 And int_num_de_Poule_en_cours > 0 Then
            TypTabDePoules = True
            Frm.Text = NomCat & " - " & int_num_de_Poule_en_cours & " / " & Len(strCodeDuTableauDePoulesEnCours) & "  ( " & LibelléCourt() & " ) "
        Else
            Frm.Text = NomCat & " - " & Title
        End If
        Dim TIRAGEorigin As Integer = intINDtirage()
        If OuvertEnRéseau Then Frm.Controls("ButRéseau").Visible = True
        ReDim TabCtrls(300) ' its declared size: a TABINT sheet opened before leaves it shorter
        For Each n As Integer In LesCases
            TabCtrls(n) = RenvoieCtrl(n, Frm)
        Next
        Poule = True
        Frm.Controls("LabClassement").Text = TabLangCur(52)
        Frm.Controls("LabNom").Text = TabLangCur(104)
        Frm.Controls("LabCalc").Text = TabLangCur(138)
        EffaceCTRLTEXTES(Frm)
        AffichePanelPoule(Frm, NbCombattants, LesCases)
        ChargegTabresults(Results)
        For k = 1 To NbCombattants
            RenvoieCtrl(k, Frm).Text = gTab(TIRAGEorigin + k - 1)
        Next
        ScanPourX(AvanceText, Frm)
        If Not boolImpMultiPoules Then
            If Recharge Then Frm.Show() : Frm.WindowState = FormWindowState.Normal : Frm.WindowState = FormWindowState.Maximized
            RenvoieCtrl(1, Frm).Focus()
            CType(RenvoieCtrl(1, Frm), TextBox).SelectionLength = 0
        End If
        If boolJudoRegleINT Then PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(Frm)
    End Sub

    ''' <summary>
    ''' A pool sheet closes: its boxes saved, the ranking of a single pool in slots 1500 on, that
    ''' of a pool of a table of pools handed back to the table.
    ''' </summary>
    Sub FermeFeuillePoule(ByVal Frm As Form, ByVal NbCombattants As Integer, ByVal LesCases() As Integer)
        Dim k As Integer
        SauvePanelPoule(Frm, NbCombattants, LesCases)
        If int_num_de_Poule_en_cours = 0 Then
            For k = 1 To NbCombattants
                gTab(1499 + k) = RenvoieCtrl(84 + k, Frm).Text
            Next
        End If
        SavegTabDnsFich()
        Poule = False
        If int_num_de_Poule_en_cours > 0 Then
            strPremierDeLaPouleEnCours = RenvoieCtrl(85, Frm).Text
            tabstrClassementDeLaPouleEnCours(int_num_de_Poule_en_cours) = ""
            For k = 1 To NbCombattants
                tabstrClassementDeLaPouleEnCours(int_num_de_Poule_en_cours) &= If(k > 1, vbCr, "") & k & " - " & RenvoieCtrl(84 + k, Frm).Text
            Next
        End If
    End Sub

    ''' <summary>
    ''' Escape closes the sheet, F9 opens or closes the magnifier.
    ''' </summary>
    Sub ToucheFeuillePoule(ByVal Frm As Form, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Escape
                Frm.Close()
            Case Keys.F9
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Prints the pool on its report T (boxes CasesImpression: box, report item), straight to the
    ''' printer while a table of pools prints its pools.
    ''' </summary>
    Sub ImprimePoule(Of T As {CrystalDecisions.CrystalReports.Engine.ReportClass, New})(ByVal Frm As Form, ByVal TextesTrad As Action(Of Object), ByVal CasesImpression(,) As Integer)
        Dim i As Integer
        If ModeEssai Then MsgBox(TabLangCur(210)) : Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Dim Rept As New T
        EffaceDonnéesDsReport(Rept)
        TextesTrad(Rept)
        For i = 0 To UBound(CasesImpression, 1)
            MetChDansItem(RenvoieCtrl(CasesImpression(i, 0), Frm).Text, CasesImpression(i, 1), Rept)
        Next
        If boolImpMultiPoules Then
            Rept.PrintToPrinter(1, False, 0, 0)
        Else
            Dim FrmRept As New Form2
            FrmRept.CrystalReportViewer1.ReportSource = Rept
            FrmRept.ShowDialog()
            FrmRept.Dispose()
            Cursor.Current = Cursors.Default
        End If
        Rept.Dispose()
    End Sub

#End Region

#Region "Repechage sheets of Form64DRF and Form64SRF"

    ''' <summary>
    ''' The Load of a repechage sheet of NbCases boxes.
    ''' </summary>
    Sub ChargeFeuilleRep(ByVal Frm As Form, ByVal NbCases As Integer)
        Dim i As Integer
        'Mono rend désactivée une form déjà montrée (Show) puis cachée quand elle revient par ShowDialog : le bouton Repêchage l'active à chaque affichage.
        AddHandler Frm.VisibleChanged, Sub() If Frm.Visible Then Frm.Enabled = True
        ' TabCtrls2(n) is box n, cleared by the main sheet after this first Show.
        For i = 1 To NbCases
            TabCtrls2(i) = Frm.Controls("TextBox" & i)
        Next
        Frm.Controls("ButtonTableau").Text = TabLangCur(38)
        Frm.Text = NomCat & " - " & TabLangCur(136)
    End Sub

    ''' <summary>
    ''' Box n shows gTab(591 + n), after the main sheet's boxes (266 to 591).
    ''' </summary>
    Sub AffichePanelRep(ByVal Frm As Form, ByVal NbCases As Integer)
        Dim i As Integer
        For i = 1 To NbCases
            RenvoieCtrl(i, Frm).Text = gTab(591 + i)
        Next
    End Sub

    Sub SauvePanelRep(ByVal Frm As Form, ByVal NbCases As Integer)
        Dim i As Integer
        For i = 1 To NbCases
            gTab(591 + i) = Frm.Controls("TextBox" & i).Text
        Next
    End Sub

    ''' <summary>
    ''' A repechage bout: its boxes are on this form, the winner goes on up the repechage.
    ''' </summary>
    Sub MatchDeRep(ByVal Frm As Form, ByVal NbCases As Integer, ByVal Results(,) As String, ByVal NoMatch As Integer)
        LanceMatchNo(NoMatch, Frm, Frm, TabMAINbisAvanceText, False, 0, 0, 0, 0, 0)
        If MatchAnnulé Then
            MatchAnnulé = False
            Exit Sub
        End If
        Results(NoMatch - 1, 0) = NomduRouge
        Results(NoMatch - 1, 1) = NomDuBlanc
        Results(NoMatch - 1, 2) = NomDuVainqueur
        Results(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsDsgTab(Results)
        SauvePanelRep(Frm, NbCases)
        SavegTabDnsFich()
    End Sub

    ''' <summary>
    ''' A double click on a box moves it to the winner box of its bout (one of the rows Lignes of
    ''' the main sheet's table), as in the main sheet.
    ''' </summary>
    Sub BoiteRepDoubleClic(ByVal Frm As Form, ByVal NbCases As Integer, ByVal Lignes() As Integer, ByVal Boite As Control)
        Dim i As Integer
        Dim n As Integer = ExtrNb(Boite.Name)
        For Each i In Lignes
            If TabMAINbisAvanceText(i, 0) = n Or TabMAINbisAvanceText(i, 1) = n Then
                RenvoieCtrl(TabMAINbisAvanceText(i, 2), Frm).Text = Boite.Text
                SauvePanelRep(Frm, NbCases)
                Exit Sub
            End If
        Next
    End Sub

#End Region

End Module
