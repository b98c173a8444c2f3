''' <summary>
''' The main window: the category file (new, open, save, close), its list of competitors
''' (slots 10 to 73, or 10 to 137 for the 128 table), the type of table (gTab(3), or the pool
''' signature in gTab(9)), the draw (slots 74 to 137, or 138 to 265) and the options.
''' </summary>
Public Class Form1
    ' gTab as it was before the last change of the list (Annuler) and before the undo (Refaire).
    Private gTabAvant() As String, gTabAnnulé() As String
    Private Modifié As Boolean = False

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Language chosen in ChoixLangue: "1" French, "2" English, else a language file name (none
        ' saved: English, as in ChoixLangue).
        Dim FichLang As String = My.Computer.Registry.GetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "NoFich")
        Select Case FichLang
            Case "1" : SetLang(eLang.Fr)
            Case "2" : SetLang(eLang.En)
            Case Else
                SetLang(eLang.En)
                ChargiFichierLangNomCultureDonnéEnParam(FichLang)
        End Select
        intLgTabLangCur = UBound(TabLangCur)
        ConfigTypTabDefault()
        ChargeOptions()
        Textes()
        VideCatégorie()
    End Sub

    ' A registry value under MonRegistre, or Défaut when it is missing.
    Private Function Reg(ByVal Nom As String, ByVal Défaut As String) As String
        Dim V As Object = My.Computer.Registry.GetValue(MonRegistre, Nom, Défaut)
        If V Is Nothing Then Return Défaut Else Return CStr(V)
    End Function

    ''' <summary>
    ''' The options the option dialogs saved under MonRegistre, back into the values the
    ''' scoreboards read, at start.
    ''' </summary>
    Public Sub ChargeOptions()
        JudoTempsCombat = Val(Reg("JudoTpsCombat", "240"))
        JudoTempsImmobilisation = Val(Reg("JudoTpsImmob", "20"))
        JudoTempsImmobIP = Val(Reg("JudoTpsImmobIP", "20"))
        JudoTempsImmobWA = Val(Reg("JudoTpsImmobWA", "10"))
        JudoTempsImmobYK = Val(Reg("JudoTpsImmobYK", "15"))
        JudogiBleu = (Reg("JudogiBleuCeintRouge", "rouge") = "bleu")
        boolJudoNouvRegle = (Reg("JudoNouvRegle", "O") = "O")
        boolJudoNouvRegle2013 = (Reg("JudoRule2013", "O") = "O")
        boolHANDI = (Reg("Handicap", "N") = "O")
        AfficheVainqAuto = (Reg("AfficheVainqAutoStr_0_1", "0") = "1")
        FightTempsCombat = Val(Reg("FightTpsCombat", "180"))
        FightTempsMédical = Val(Reg("FightTpsMedical", "120"))
        NewazaTpsCombat = Val(Reg("NewazaTpsCombat", "360"))
        NewazaTpsMédic = Val(Reg("NewazaTpsMédic", "120"))
        NewazaValDuIppon = Val(Reg("NewazaValDuIppon", "100"))
        intDuoNBJuges = Val(Reg("DuoNBJuges", "5"))
        intDuoNBdeSéries = Val(Reg("DuoNBdeSéries", "3"))
        intDuoEgalBcom1Rcom2 = Val(Reg("DuoEgalBcom1Rcom2", "1"))
        boolDuoNotesExtEnlevées = (Reg("DuoNotesExtrSupp1Gard2", "1") = "1")
        boolDuoRougeADroiteArbitreCentral = (Reg("DuoREDàD1àG2", "1") = "1")
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The team mark follows the category's team flag (gTab(8) = "2"), which FormOptionsFight
        ' and FormOptionsNewaza set.
        Picture_Team.Visible = (Trim(gTab(8)) = "2")
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not DemandeEnregistrement() Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Every text of the window from the current language table.
    ''' </summary>
    Private Sub Textes()
        Me.Text = TabLangCur(0)
        MenuFichier.Text = TabLangCur(1)
        MenuNouveau.Text = TabLangCur(3)
        MenuOuvrir.Text = TabLangCur(4)
        MenuFermer.Text = TabLangCur(5)
        MenuEnregistrer.Text = TabLangCur(9)
        MenuSafe.Text = TabLangCur(324)
        MenuQuitter.Text = TabLangCur(144)
        MenuEdition.Text = TabLangCur(7)
        MenuSupprimer.Text = TabLangCur(8)
        MenuAnnuler.Text = TabLangCur(10)
        MenuTri.Text = TabLangCur(11)
        MenuRefaire.Text = TabLangCur(12)
        MenuVoir.Text = TabLangCur(13)
        MenuSauve.Text = TabLangCur(14)
        MenuRemet.Text = TabLangCur(15)
        MenuTypes.Text = TabLangCur(6)
        MenuOptions.Text = TabLangCur(2)
        MenuOptTeam.Text = TabLangCur(327)
        MenuLangue.Text = TabLangCur(233)
        MenuApropos.Text = TabLangCur(189)
        ButtonAjout.Text = TabLangCur(202)
        GroupTirage.Text = TabLangCur(272)
        RadioRépartition.Text = TabLangCur(273)
        RadioAléatoire.Text = TabLangCur(275)
        RadioInchangé.Text = TabLangCur(277)
        ToolTip1.SetToolTip(RadioRépartition, TabLangCur(274))
        ToolTip1.SetToolTip(RadioAléatoire, TabLangCur(276))
        ToolTip1.SetToolTip(RadioInchangé, TabLangCur(278))
        ButtonTirage.Text = TabLangCur(284)
        ButtonTableau.Text = TabLangCur(135)
        LabAide.Text = TabLangCur(91) & vbCrLf & TabLangCur(157)
        ' The "Exporter…" menu, once Form1_Sorties_Shown has made it.
        If MenuSorties IsNot Nothing Then
            MenuSorties.Text = TabLangCur(201) : MenuImport.Text = TabLangCur(101) : MenuImportFFJDA.Text = TabLangCur(102)
            MenuImportLot.Text = TabLangCur(280) : MenuPrintPdf.Text = TabLangCur(301) : MenuRGC.Text = TabLangCur(251)
            MenuAide.Text = TabLangCur(132) & " - " & TabLangCur(312)
        End If
    End Sub

    ' No category open: gTab empty.
    Private Sub VideCatégorie()
        Array.Clear(gTab, 0, gTab.Length)
        gTabOrigine = CType(gTab.Clone, String())
        gPthFichCat = "" : gNomFichCat = "" : NomCat = "" : Title = ""
        gTabAvant = Nothing : gTabAnnulé = Nothing
        Modifié = False
        AfficheCatégorie()
    End Sub

    ''' <summary>
    ''' Shows the category: title, name, number of competitors, type of table and the list.
    ''' </summary>
    Private Sub AfficheCatégorie()
        LabTitre.Text = gTab(0)
        LabCat.Text = If(gPthFichCat = "", TabLangCur(100), TabLangCur(35) & " " & gTab(2) & "   (" & gPthFichCat & ")")
        ListBoxNoms.Items.Clear()
        For i = ENREGdeb To ModTirage.FinDesInscrits(gTab)
            If Trim(gTab(i)) <> "" Then ListBoxNoms.Items.Add(gTab(i))
        Next
        nConcurrents = ListBoxNoms.Items.Count
        LabType.Text = nConcurrents & TabLangCur(96) & "   " & TabLangCur(6) & " : " & LibelléDuType()
        ConstruitMenuTypes()
        Picture_Team.Visible = (Trim(gTab(8)) = "2")
        Dim Ouverte As Boolean = (gPthFichCat <> "")
        MenuEdition.Enabled = Ouverte : MenuTypes.Enabled = Ouverte
        MenuFermer.Enabled = Ouverte : MenuEnregistrer.Enabled = Ouverte
        TextBoxNom.Enabled = Ouverte : ButtonAjout.Enabled = Ouverte
        ButtonTirage.Enabled = Ouverte : ButtonTableau.Enabled = Ouverte
    End Sub

    ' ---------------------------------------------------------------- Fichier

    ''' <summary>
    ''' When the open category has changes, asks whether to save it. False when the user cancels.
    ''' </summary>
    Private Function DemandeEnregistrement() As Boolean
        If gPthFichCat = "" Or Not Modifié Then Return True
        Select Case MsgBox(TabLangCur(245), MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "DortaTro")
            Case MsgBoxResult.Yes : SavegTabDnsFich() : Modifié = False : Return True
            Case MsgBoxResult.No : Return True
            Case Else : Return False
        End Select
    End Function

    Private Sub MenuNouveau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNouveau.Click
        If Not DemandeEnregistrement() Then Exit Sub
        VideCatégorie()
        Dim Req As New FormRequête
        ' Only its OK button clears RetourAnnulé: closed by its close box, the request is cancelled.
        RetourAnnulé = True
        Req.ShowDialog()
        Req.Dispose()
        If RetourAnnulé Then
            MsgBox(TabLangCur(68))
            VideCatégorie()
            Exit Sub
        End If
        ' The file goes where the user says, named after the category by default.
        Dim Dlg As New SaveFileDialog
        Dlg.Title = TabLangCur(206)
        Dlg.Filter = "chp files (*.chp)|*.chp"
        Dlg.FileName = NomCat & ".chp"
        Dim Dernier As String = My.Computer.Registry.GetValue(MonRegistre, "OuvrirPath", "")
        If Dernier <> "" Then Dlg.InitialDirectory = System.IO.Path.GetDirectoryName(Dernier)
        If Dlg.ShowDialog() <> DialogResult.OK Then
            MsgBox(TabLangCur(68))
            VideCatégorie()
            Exit Sub
        End If
        CréeCatégorie(Dlg.FileName)
        My.Computer.Registry.SetValue(MonRegistre, "OuvrirPath", gPthFichCat, Microsoft.Win32.RegistryValueKind.String)
        AfficheCatégorie()
        MsgBox(TabLangCur(66) & " " & gPthFichCat & TabLangCur(67) & vbCrLf & TabLangCur(199))
        TextBoxNom.Focus()
    End Sub

    ''' <summary>
    ''' Writes a new category file (1903 lines) from the header that FormRequête filled: title in
    ''' slot 0, the file in 1, the category name in 2, the date in 4, the discipline in 5 and the
    ''' individual mode in 8.
    ''' </summary>
    Public Sub CréeCatégorie(ByVal Fichier As String)
        gPthFichCat = Fichier
        gNomFichCat = System.IO.Path.GetFileName(Fichier)
        gTab(1) = Fichier
        ' A category left without a name takes the file's, as FormRequête proposes it.
        If Trim(gTab(2)) = "" Then gTab(2) = System.IO.Path.GetFileNameWithoutExtension(Fichier)
        NomCat = gTab(2)
        gTab(4) = DateSysVersAAAAMMJJHHMMSS(Now.ToString)
        If Trim(gTab(5)) = "" Then gTab(5) = "1"
        gTab(8) = "1" : gTab(9) = "Header réservé"
        For i = 0 To gTabfin
            If gTab(i) Is Nothing Then gTab(i) = ""
        Next
        System.IO.File.WriteAllLines(Fichier, gTab, System.Text.Encoding.UTF8)
        gTabOrigine = CType(gTab.Clone, String())
        Modifié = False
    End Sub

    Private Sub MenuOuvrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOuvrir.Click
        If Not DemandeEnregistrement() Then Exit Sub
        Dim Dernier As String = My.Computer.Registry.GetValue(MonRegistre, "OuvrirPath", "")
        Dim Fich As String = CherchFich(If(Dernier = "", "", System.IO.Path.GetDirectoryName(Dernier)))
        If Fich = "cancel" Then Exit Sub
        OuvreCatégorie(Fich)
    End Sub

    ''' <summary>
    ''' Loads a category file into gTab (MetFichDansgTab). A file that is not a 1903-line .chp is
    ''' opened only if the user says so.
    ''' </summary>
    Public Sub OuvreCatégorie(ByVal Fich As String)
        If LCase(System.IO.Path.GetExtension(Fich)) <> ".chp" OrElse System.IO.File.ReadAllLines(Fich).Length <> gTabfin + 1 Then
            If MsgBox(TabLangCur(231), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "DortaTro") <> MsgBoxResult.Yes Then Exit Sub
        End If
        MetFichDansgTab(Fich)
        For i = 0 To gTabfin
            If gTab(i) Is Nothing Then gTab(i) = ""
        Next
        gPthFichCat = Fich
        gNomFichCat = System.IO.Path.GetFileName(Fich)
        Title = gTab(0) : NomCat = gTab(2) : CompetitionType = gTab(5)
        strCodeDuTableauDePoulesEnCours = If(EstTableauDePoules(), Trim(gTab(9)), "")
        FixeTypTab(Trim(gTab(3)))
        gTabAvant = Nothing : gTabAnnulé = Nothing
        Modifié = False
        AfficheCatégorie()
    End Sub

    Private Sub MenuEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEnregistrer.Click
        SavegTabDnsFich()
        Modifié = False
    End Sub

    Private Sub MenuFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFermer.Click
        If Not DemandeEnregistrement() Then Exit Sub
        VideCatégorie()
    End Sub

    ''' <summary>
    ''' Writes the category into the local safe copy (Desktop\DortatroSafe) and offers to open
    ''' that folder.
    ''' </summary>
    Private Sub MenuSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSafe.Click
        ' SauveDansSafe leaves gPthFichCat on the safe folder; the category stays where it is.
        Dim Fich As String = gPthFichCat
        If Fich <> "" Then SauveDansSafe() : gPthFichCat = Fich
        Dim Dossier As String = My.Computer.FileSystem.SpecialDirectories.Desktop & "\DortatroSafe"
        If System.IO.Directory.Exists(Dossier) AndAlso MsgBox(TabLangCur(323), MsgBoxStyle.YesNo, "DortaTro") = MsgBoxResult.Yes Then
            Dim Dlg As New OpenFileDialog
            Dlg.InitialDirectory = Dossier
            Dlg.Filter = "chp files (*.chp)|*.chp"
            If Dlg.ShowDialog() = DialogResult.OK Then OuvreCatégorie(Dlg.FileName)
        End If
    End Sub

    Private Sub MenuQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuQuitter.Click
        Me.Close()
    End Sub

    ' ---------------------------------------------------------------- Competitors

    ' Keeps gTab before a change of the list, for Annuler.
    Private Sub AvantChangement()
        gTabAvant = CType(gTab.Clone, String())
        gTabAnnulé = Nothing
        Modifié = True
    End Sub

    ''' <summary>
    ''' Adds a competitor ("name-country-league-club") in the first free slot of the list. From
    ''' the 65th on, the category goes to the 128 table; past 128 it is refused.
    ''' </summary>
    Public Function AjouteConcurrent(ByVal Nom As String) As Boolean
        Nom = Trim(Nom)
        If Nom = "" Then Return False
        If gPthFichCat = "" Then MsgBox(TabLangCur(100)) : Return False
        Dim Fin As Integer = ModTirage.FinDesInscrits(gTab)
        Dim Libre As Integer = -1
        For i = ENREGdeb To Fin
            If Trim(gTab(i)) = "" Then Libre = i : Exit For
        Next
        If Libre = -1 And Fin = ENREGfin Then
            ' The 128 table keeps its entries in 10 to 137, where the draw of the smaller tables was.
            AvantChangement()
            For i = TIRAGEdeb To TIRAGEfin
                gTab(i) = ""
            Next
            gTab(3) = "128" : EraseTypTabDefault() : TypTabR128 = True
            Libre = TIRAGEdeb
        ElseIf Libre = -1 Then
            MsgBox(TabLangCur(226)) : Return False
        Else
            AvantChangement()
        End If
        gTab(Libre) = Nom
        AfficheCatégorie()
        Return True
    End Function

    Private Sub ButtonAjout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAjout.Click
        If AjouteConcurrent(TextBoxNom.Text) Then TextBoxNom.Text = ""
        TextBoxNom.Focus()
    End Sub

    Private Sub TextBoxNom_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxNom.KeyUp
        If e.KeyCode = Keys.Enter Then ButtonAjout_Click(sender, e)
    End Sub

    ' The slot of the n-th competitor shown in the list.
    Private Function SlotDeLaLigne(ByVal Ligne As Integer) As Integer
        Dim n As Integer = -1
        For i = ENREGdeb To ModTirage.FinDesInscrits(gTab)
            If Trim(gTab(i)) <> "" Then n += 1
            If n = Ligne Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Double-click: edits the competitor in place.
    ''' </summary>
    Private Sub ListBoxNoms_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxNoms.DoubleClick
        If ListBoxNoms.SelectedIndex < 0 Then Exit Sub
        Dim Slot As Integer = SlotDeLaLigne(ListBoxNoms.SelectedIndex)
        Dim Rép As String = MyDialogSTN(TabLangCur(157), gTab(Slot))
        If Rép = "cancel" Then Exit Sub
        ModifieConcurrent(Slot, Rép)
    End Sub

    Public Sub ModifieConcurrent(ByVal Slot As Integer, ByVal Nom As String)
        AvantChangement()
        gTab(Slot) = Trim(Nom)
        AfficheCatégorie()
    End Sub

    ''' <summary>
    ''' Deletes the selected competitors after confirmation; the list closes up behind them.
    ''' </summary>
    Private Sub MenuSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSupprimer.Click
        Dim n As Integer = ListBoxNoms.SelectedIndices.Count
        If n = 0 Then MsgBox(TabLangCur(127)) : Exit Sub
        If MsgBox(TabLangCur(246) & " " & n & TabLangCur(247), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "DortaTro") <> MsgBoxResult.Yes Then
            MsgBox(TabLangCur(248)) : Exit Sub
        End If
        Dim Slots As New List(Of Integer)
        For Each Ligne As Integer In ListBoxNoms.SelectedIndices
            Slots.Add(SlotDeLaLigne(Ligne))
        Next
        SupprimeConcurrents(Slots)
    End Sub

    Public Sub SupprimeConcurrents(ByVal Slots As List(Of Integer))
        AvantChangement()
        Dim Restants As New List(Of String)
        Dim Fin As Integer = ModTirage.FinDesInscrits(gTab)
        For i = ENREGdeb To Fin
            If Trim(gTab(i)) <> "" And Not Slots.Contains(i) Then Restants.Add(gTab(i))
        Next
        For i = ENREGdeb To Fin
            gTab(i) = If(i - ENREGdeb < Restants.Count, Restants(i - ENREGdeb), "")
        Next
        AfficheCatégorie()
    End Sub

    Private Sub MenuAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAnnuler.Click
        If gTabAvant Is Nothing Then Exit Sub
        gTabAnnulé = CType(gTab.Clone, String())
        gTab = gTabAvant : gTabAvant = Nothing
        Modifié = True
        AfficheCatégorie()
    End Sub

    Private Sub MenuRefaire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRefaire.Click
        If gTabAnnulé Is Nothing Then Exit Sub
        gTabAvant = CType(gTab.Clone, String())
        gTab = gTabAnnulé : gTabAnnulé = Nothing
        Modifié = True
        AfficheCatégorie()
    End Sub

    ''' <summary>
    ''' Sorts the list of competitors by name.
    ''' </summary>
    Public Sub TrieConcurrents()
        AvantChangement()
        Dim Fin As Integer = ModTirage.FinDesInscrits(gTab)
        Dim Liste As New List(Of String)
        For i = ENREGdeb To Fin
            If Trim(gTab(i)) <> "" Then Liste.Add(gTab(i))
        Next
        Liste.Sort(StringComparer.CurrentCultureIgnoreCase)
        For i = ENREGdeb To Fin
            gTab(i) = If(i - ENREGdeb < Liste.Count, Liste(i - ENREGdeb), "")
        Next
        AfficheCatégorie()
    End Sub

    Private Sub MenuTri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuTri.Click
        TrieConcurrents()
    End Sub

    ' ---------------------------------------------------------------- Types of table

    ''' <summary>
    ''' A table of pools holds its signature (a code CodeOK knows) in gTab(9); the other files
    ''' hold the "Header réservé" that CréeCatégorie writes there.
    ''' </summary>
    Public Function EstTableauDePoules() As Boolean
        Return CodeOK(Trim(gTab(9)))
    End Function

    ' Label of the type of table in gTab(3) / gTab(9).
    Private Function LibelléDuType() As String
        If EstTableauDePoules() Then Return TabLangCur(271) & " " & Trim(gTab(9))
        For Each T In TypesPossibles(nConcurrents)
            If T.Key = Trim(gTab(3)) Then Return T.Value & " (" & T.Key & ")"
        Next
        Return Trim(gTab(3))
    End Function

    ''' <summary>
    ''' The table codes offered for n competitors, with their label: the pools up to 6, then the
    ''' 8, 16, 32 and 64 tables (code size then 1 full repechage, 3 double, 4 simple, 5 federal,
    ''' 6 IJF), then the 128 table.
    ''' </summary>
    Public Function TypesPossibles(ByVal n As Integer) As List(Of KeyValuePair(Of String, String))
        Dim L As New List(Of KeyValuePair(Of String, String))
        Select Case n
            Case 2 : L.Add(New KeyValuePair(Of String, String)("20", TabLangCur(26)))
            Case 3 : L.Add(New KeyValuePair(Of String, String)("30", TabLangCur(27)))
            Case 4 : L.Add(New KeyValuePair(Of String, String)("40", TabLangCur(28)))
            Case 5 : L.Add(New KeyValuePair(Of String, String)("50", TabLangCur(29)))
            Case 6
                L.Add(New KeyValuePair(Of String, String)("61", TabLangCur(30)))
                L.Add(New KeyValuePair(Of String, String)("62", TabLangCur(31)))
        End Select
        Dim Taille As Integer = ModTirage.TailleDuTableau(n)
        If n >= 4 And Taille <= 64 Then
            Dim Pour As String = TabLangCur(Choose(Math.Log(Taille, 2) - 2, 22, 23, 24, 25))
            Dim Base As String = CStr(Taille)
            If Taille = 8 Then
                L.Add(New KeyValuePair(Of String, String)("81", Pour & TabLangCur(34)))
                L.Add(New KeyValuePair(Of String, String)("84", Pour & TabLangCur(33)))
            Else
                L.Add(New KeyValuePair(Of String, String)(Base & "1", Pour & TabLangCur(34)))
                L.Add(New KeyValuePair(Of String, String)(Base & "3", Pour & TabLangCur(33)))
                L.Add(New KeyValuePair(Of String, String)(Base & "4", Pour & TabLangCur(32)))
            End If
            If Taille < 64 Then L.Add(New KeyValuePair(Of String, String)(Base & "5", Pour & " " & TabLangCur(75)))
            L.Add(New KeyValuePair(Of String, String)(Base & "6", Pour & " " & TabLangCur(97)))
        ElseIf n > 64 Then
            L.Add(New KeyValuePair(Of String, String)("128", "128" & TabLangCur(96)))
        End If
        Return L
    End Function

    Private Sub ConstruitMenuTypes()
        MenuTypes.DropDownItems.Clear()
        For Each T In TypesPossibles(nConcurrents)
            Dim It As New ToolStripMenuItem(T.Value)
            It.Tag = T.Key
            It.Checked = (Trim(gTab(3)) = T.Key And Not EstTableauDePoules())
            AddHandler It.Click, Sub(s As Object, ev As EventArgs) ChoisitType(CStr(CType(s, ToolStripMenuItem).Tag))
            MenuTypes.DropDownItems.Add(It)
        Next
        If nConcurrents >= 5 Then
            Dim Poules1 As New ToolStripMenuItem(TabLangCur(271) & TabLangCur(268))
            AddHandler Poules1.Click, Sub() DemandeTableauDePoules(False)
            Dim Poules2 As New ToolStripMenuItem(TabLangCur(271) & TabLangCur(267))
            AddHandler Poules2.Click, Sub() DemandeTableauDePoules(True)
            MenuTypes.DropDownItems.Add(Poules1)
            MenuTypes.DropDownItems.Add(Poules2)
        End If
    End Sub

    ''' <summary>
    ''' Sets the type of table: the code in gTab(3) and its TypTabR flag. A code that is not one
    ''' of those offered for the number of competitors is refused.
    ''' </summary>
    Public Function ChoisitType(ByVal Code As String) As Boolean
        If Not TypesPossibles(nConcurrents).Exists(Function(T) T.Key = Code) Then
            MsgBox(TabLangCur(161)) : Return False
        End If
        AvantChangement()
        gTab(3) = Code : gTab(9) = "Header réservé" : gTab(MATCHESfin) = ""
        TabDePoulesAvecTabFinalDes1ersEt2èmes = False
        FixeTypTab(Code)
        AfficheCatégorie()
        Return True
    End Function

    ' The TypTabR flag of the table code (the prints and reports choose by it).
    Private Sub FixeTypTab(ByVal Code As String)
        EraseTypTabDefault()
        Select Case Code
            Case "20" : TypTabR20 = True
            Case "30" : TypTabR30 = True
            Case "40" : TypTabR40 = True
            Case "50" : TypTabR50 = True
            Case "61" : TypTabR61 = True
            Case "62" : TypTabR62 = True
            Case "81" : TypTabR81 = True
            Case "83" : TypTabR83 = True
            Case "84" : TypTabR84 = True
            Case "85" : TypTabR85 = True
            Case "86" : TypTabR86 = True
            Case "161" : TypTabR161 = True
            Case "163" : TypTabR163 = True
            Case "164" : TypTabR164 = True
            Case "165" : TypTabR165 = True
            Case "166" : TypTabR166 = True
            Case "321" : TypTabR321 = True
            Case "323" : TypTabR323 = True
            Case "324" : TypTabR324 = True
            Case "325" : TypTabR325 = True
            Case "326" : TypTabR326 = True
            Case "641" : TypTabR641 = True
            Case "643" : TypTabR643 = True
            Case "644" : TypTabR644 = True
            Case "646" : TypTabR646 = True
            Case "128" : TypTabR128 = True
        End Select
    End Sub

    ' The first signature of pools that CodeOK knows (first list, then second) whose pools hold
    ' the n competitors, or "" when there is none.
    Private Function SignatureProposée(ByVal n As Integer) As String
        For Each Tb In {SingnaturesDeTabDePoulesOption1, SingnaturesDeTabDePoulesOption2}
            For i = 0 To UBound(Tb)
                Dim Code As String = Tb(i, 0)
                If Code <> "" AndAlso Code.Sum(Function(c) Val(c)) = n Then Return Code
            Next
        Next
        Return ""
    End Function

    Private Sub DemandeTableauDePoules(ByVal Avec1ersEt2èmes As Boolean)
        Dim Rép As String = MyDialogSTN(TabLangCur(271), SignatureProposée(nConcurrents))
        If Rép = "cancel" Then Exit Sub
        ChoisitTableauDePoules(Trim(Rép), Avec1ersEt2èmes)
    End Sub

    ''' <summary>
    ''' A table of pools: the signature (the size of each pool, e.g. "4433") goes to gTab(9) and
    ''' "2" to slot MATCHESfin when the firsts and seconds go on to the final table. A signature
    ''' that CodeOK does not know, or whose pools do not hold the competitors, is refused.
    ''' </summary>
    Public Function ChoisitTableauDePoules(ByVal Signature As String, ByVal Avec1ersEt2èmes As Boolean) As Boolean
        Dim Somme As Integer = 0
        For Each c As Char In Signature
            Somme += Val(c)
        Next
        If Not CodeOK(Signature) OrElse Somme <> nConcurrents Then
            MsgBox(TabLangCur(161) & vbCrLf & Signature) : Return False
        End If
        AvantChangement()
        gTab(3) = "" : gTab(9) = Signature
        gTab(MATCHESfin) = If(Avec1ersEt2èmes, "2", "1")
        TabDePoulesAvecTabFinalDes1ersEt2èmes = Avec1ersEt2èmes
        strCodeDuTableauDePoulesEnCours = Signature
        EraseTypTabDefault() : TypTabDePoules = True
        AfficheCatégorie()
        Return True
    End Function

    ' ---------------------------------------------------------------- The draw

    ''' <summary>
    ''' Makes the draw as chosen (spread, random or unchanged) into slots 74 to 137 (138 to 265 for
    ''' the 128 table), then shows it.
    ''' </summary>
    Public Function FaitLeTirage() As Boolean
        If nConcurrents = 0 Then MsgBox(TabLangCur(227)) : Return False
        ' A code that the "Types de tableaux" menu doesn't offer for the number of competitors is refused.
        If Not EstTableauDePoules() AndAlso Not TypesPossibles(nConcurrents).Exists(Function(T) T.Key = Trim(gTab(3))) Then MsgBox(TabLangCur(161)) : Return False
        AvantChangement()
        Select Case True
            Case RadioAléatoire.Checked : TriAléatoireLot(gTab)
            Case RadioInchangé.Checked : TirageInchangé(gTab)
            Case Else : TirageRépartition(gTab)
        End Select
        If EstTableauDePoules() Then
            RangeEnPoules(Trim(gTab(9)))
        ElseIf Array.IndexOf({"20", "30", "40", "50", "61", "62"}, Trim(gTab(3))) >= 0 Then
            ' A single pool reads its competitors from slot 74 on, one after the other; the 2x3
            ' (62) its two pools of three, 74 to 76 and 77 to 79.
            RangeEnPoules(If(Trim(gTab(3)) = "62", "33", CStr(nConcurrents)))
        End If
        EffacePanel()
        AfficheCatégorie()
        Return True
    End Function

    ''' <summary>
    ''' For a table of pools (signature Sig) the draw is dealt round the pools, the places taken in the order the
    ''' draw gives them out (so the spread stays); each pool's competitors then follow each other
    ''' from slot 74 on, as FormTriTabPoules2 reads them.
    ''' </summary>
    Private Sub RangeEnPoules(ByVal Sig As String)
        Dim Tirés As New List(Of String)
        Dim Places() As Integer = ModTirage.OrdreDesPlaces(ModTirage.TailleDuTableau(nConcurrents))
        ' The unchanged draw of a single pool keeps the list order.
        If RadioInchangé.Checked AndAlso Not EstTableauDePoules() Then Array.Sort(Places)
        For Each p In Places
            If Trim(tabTri64(p)) <> "" Then Tirés.Add(tabTri64(p))
        Next
        Dim Poules(Len(Sig) - 1) As List(Of String)
        For k = 0 To Len(Sig) - 1
            Poules(k) = New List(Of String)
        Next
        Dim Pl As Integer = 0
        For Each Nom In Tirés
            While Poules(Pl).Count >= Val(Mid(Sig, Pl + 1, 1))
                Pl = (Pl + 1) Mod Len(Sig)
            End While
            Poules(Pl).Add(Nom)
            Pl = (Pl + 1) Mod Len(Sig)
        Next
        Array.Clear(tabTri64, 0, tabTri64.Length)
        For i = TIRAGEdeb To TIRAGEfin
            gTab(i) = ""
        Next
        Dim Idx As Integer = 0
        For Each P In Poules
            For Each Nom In P
                gTab(TIRAGEdeb + Idx) = Nom
                tabTri64(Idx + 1) = Nom
                Idx += 1
            Next
        Next
    End Sub

    Private Sub ButtonTirage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTirage.Click
        If FaitLeTirage() Then
            SavegTabDnsFich()
            Modifié = False
            MenuVoir_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Shows the draw: FormTriTabPoules2 for a table of two pools, FormTri8 for the 8 table and
    ''' the pools, else the list of the places.
    ''' </summary>
    Private Sub MenuVoir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVoir.Click
        ChargeTabTri64()
        If EstTableauDePoules() And Len(Trim(gTab(9))) = 2 Then
            Dim F As New FormTriTabPoules2
            F.ShowDialog() : F.Dispose()
        ElseIf ModTirage.TailleDuTableau(nConcurrents) = 8 And Not EstTableauDePoules() Then
            Dim F As New FormTri8
            F.ShowDialog() : F.Dispose()
        Else
            Dim Texte As String = ""
            For p = 1 To ModTirage.TailleDuTableau(nConcurrents)
                Texte &= p & " : " & tabTri64(p) & vbCrLf
            Next
            MsgBox(Texte, MsgBoxStyle.OkOnly, TabLangCur(11) & " = " & strTypeDeTri)
        End If
    End Sub

    ' tabTri64 from the draw saved in gTab.
    Private Sub ChargeTabTri64()
        Dim Debut As Integer = If(Trim(gTab(3)) = "128", TIRAGE128deb, TIRAGEdeb)
        For p = 1 To UBound(tabTri64)
            tabTri64(p) = If(Debut + p - 1 <= gTabfin, gTab(Debut + p - 1), "")
        Next
    End Sub

    ''' <summary>
    ''' Keeps the draw (74 to 137) in slots 202 to 265, where Remet takes it back.
    ''' </summary>
    Private Sub MenuSauve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSauve.Click
        For i = 0 To TIRAGEfin - TIRAGEdeb
            gTab(TIRAGEbakdeb + i) = gTab(TIRAGEdeb + i)
        Next
        SavegTabDnsFich()
        Modifié = False
        MsgBox(TabLangCur(83))
    End Sub

    Private Sub MenuRemet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRemet.Click
        AvantChangement()
        For i = 0 To TIRAGEfin - TIRAGEdeb
            gTab(TIRAGEdeb + i) = gTab(TIRAGEbakdeb + i)
        Next
        strTypeDeTri = TabLangCur(84)
        MenuVoir_Click(sender, e)
    End Sub

    ' ---------------------------------------------------------------- The table

    ''' <summary>
    ''' The sheet form for the category's table: the pool tables by their number of pools, else
    ''' by the code in gTab(3). Empty when no sheet fits.
    ''' </summary>
    Public Function NomDeLaFeuille() As String
        Select Case If(EstTableauDePoules(), Len(Trim(gTab(9))), 0)
            Case 0
            Case 2 : Return If(TabDePoulesAvecTabFinalDes1ersEt2èmes, "Form2PoulesBIS", "Form2Poules")
            Case 8 : Return "Form8Poules"
            Case Else : Return ""
        End Select
        Select Case Trim(gTab(3))
            Case "20" : Return "FormIIspécial"
            Case "30" : Return "Form3"
            Case "40" : Return "Form4spécial"
            Case "50" : Return "Form5spécial"
            Case "61" : Return "Form6spécial"
            Case "62" : Return "Form2x3"
            Case "81", "83", "161", "321", "641" : Return "Form64RI"
            Case "84", "85" : Return "Form8DR"
            Case "163", "165", "323", "325", "643" : Return "Form64DRF"
            Case "164", "324", "644" : Return "Form64SRF"
            Case "86" : Return "FormTABINT8"
            Case "166" : Return "FormTABINT16"
            Case "326" : Return "FormTABINT32"
            Case "646" : Return "FormTABINT64"
            Case "128" : Return "FormTABINT128"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Opens the category's sheet once the draw is made. The sheets join this build one by one, so
    ''' the form is looked up by its name; a sheet that is not in the build says so.
    ''' </summary>
    Private Sub ButtonTableau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTableau.Click
        Dim Nom As String = NomDeLaFeuille()
        If Nom = "" Then MsgBox(TabLangCur(161)) : Exit Sub
        Dim Debut As Integer = If(Trim(gTab(3)) = "128", TIRAGE128deb, TIRAGEdeb)
        If Trim(String.Join("", gTab, Debut, 64)) = "" Then MsgBox(TabLangCur(284) & " ?") : Exit Sub
        Dim T As Type = GetType(Form1).Assembly.GetType("DortaTro." & Nom)
        If T Is Nothing Then MsgBox(Nom & " : Non disponible/Not available") : Exit Sub
        SavegTabDnsFich()
        Modifié = False
        strCodeDuTableauDePoulesEnCours = If(EstTableauDePoules(), Trim(gTab(9)), "")
        TypTabDePoules = EstTableauDePoules() ' the bouts of a bracket or a single pool keep their own ticket (1600 + bout)
        int_num_de_Poule_en_cours = 0 ' a pool of a table sets its number when it opens; a single pool has none
        Dim F As Form = CType(Activator.CreateInstance(T), Form)
        Me.Hide()
        F.ShowDialog()
        F.Dispose()
        Me.Show()
        AfficheCatégorie()
    End Sub

    ' ---------------------------------------------------------------- Options

    Private Sub MenuOptJudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptJudo.Click
        Dim F As New FormOptionsJUDO : F.ShowDialog() : F.Dispose()
    End Sub

    Private Sub MenuOptFight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptFight.Click
        Dim Equipe As String = gTab(8)
        Dim F As New FormOptionsFight : F.ShowDialog() : F.Dispose()
        If gTab(8) <> Equipe Then Modifié = True
        Form1_Activated(sender, e)
    End Sub

    Private Sub MenuOptNewaza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptNewaza.Click
        Dim Equipe As String = gTab(8)
        Dim F As New FormOptionsNewaza : F.ShowDialog() : F.Dispose()
        If gTab(8) <> Equipe Then Modifié = True
        Form1_Activated(sender, e)
    End Sub

    Private Sub MenuOptDuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptDuo.Click
        Dim F As New FormOptionDuo : F.ShowDialog() : F.Dispose()
    End Sub

    Private Sub MenuOptTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptTeam.Click
        Dim F As New Form_Team : F.ShowDialog() : F.Dispose()
    End Sub

    Private Sub MenuApropos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuApropos.Click
        Dim F As New FormApropos : F.ShowDialog() : F.Dispose()
    End Sub

    ''' <summary>
    ''' The language screen. It saves the choice under MonRegistre and opens a main window in that
    ''' language; this window, which the program's start holds, takes the language instead and
    ''' that second window is closed.
    ''' </summary>
    Private Sub MenuLangue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLangue.Click
        If Not DemandeEnregistrement() Then Exit Sub
        Dim Fich As String = gPthFichCat
        Dim C As New ChoixLangue
        C.ShowDialog()
        C.Dispose()
        For Each Nouvelle In Application.OpenForms.OfType(Of Form1).Where(Function(f) f IsNot Me).ToList
            Nouvelle.Close()
        Next
        ' Mono leaves this window disabled after the language screen, hidden rather than closed.
        Me.Enabled = True
        Me.Activate()
        intLgTabLangCur = UBound(TabLangCur)
        Textes()
        If Fich <> "" Then OuvreCatégorie(Fich) Else VideCatégorie()
    End Sub
End Class
