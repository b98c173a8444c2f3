''' <summary>
''' Lets the user pick an Excel workbook, list its sheets, and choose one to read into a DataSet.
''' The columns are found by their header text, and each row becomes a "$"-separated record of
''' category, grade and name, country, league and club. The records are sorted and counted per
''' category, and ListBox2 shows each category as "category Nb= count". Double-clicking a category
''' fills ListeChoisie from that category and closes the form. The calls run in order: Load fills
''' ListBox1, a ListBox1 double-click builds tbCatEtNb and swaps the lists, and a ListBox2
''' double-click finishes; Path_dossier_source carries the chosen workbook between the steps.
''' </summary>
Public Class FormImportExcelFFJDA
    Private i As Integer
    Private NamF As String
    Private chtest As String
    ''' <summary>
    ''' One "category Nb= count" entry per category, in sorted order; it is rebuilt on each import
    ''' and bound to ListBox2.
    ''' </summary>
    Private tbCatEtNb() As String
    Private SheetList As New ArrayList
    ''' <summary>
    ''' Replaced by the chosen file path as soon as the form loads.
    ''' </summary>
    Private Path_dossier_source As String = "C:\myData.xls"
    Private NomSheetExcel As String = ""
    ''' <summary>
    ''' Used only to list the sheet names; the sheet data itself is read through OleDb.
    ''' </summary>
    Private XlConnect As New ADODB.Connection
    Private xlsSheet As Object
    ''' <summary>
    ''' Holds the chosen sheet while it is being scanned, and is set to Nothing once the import
    ''' ends.
    ''' </summary>
    Private ds As New DataSet

    Private Sub FormImportExcelFFJDA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ImporteSansExcel()
    End Sub

    Private Sub ImporteSansExcel()
        ' On "cancel" the form stays open with an empty ListBox1.
        Path_dossier_source = CherchFichImp()
        If Path_dossier_source = "cancel" Then
            Exit Sub
        End If
        Dim tb As String()
        Dim boolOuvert As Boolean = False

        ' ****************************************************
        'Lire les tables dans XlConnect : onglets de la base
        Try
            ' Workbooks that IsXlSX_file accepts are opened with the ACE 12.0 provider, and all
            ' others with Jet 4.0 (Excel 8.0 format). The same test is repeated when the sheet is
            ' read.
            If IsXlSX_file(Path_dossier_source) = True Then
                XlConnect.Open("Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=" & Path_dossier_source & ";" & "Extended Properties=""Excel 12.0;""")
            Else
                XlConnect.Open("provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & Path_dossier_source & ";" & "Extended Properties=Excel 8.0;")
            End If
            ' Records that the open succeeded, so that Close is only called on an open connection
            ' when an error jumps to the Catch.
            boolOuvert = True

            Dim compteur As Integer = -1
            Dim cat1 As New ADOX.Catalog
            cat1.ActiveConnection = XlConnect
            Dim MonT As Object
            ' Each ADOX table is a sheet or a named range. Ret_SansDollar shapes the name that is
            ' shown, and Ret_AvecDollar turns it back into a table name when the sheet is picked.
            For Each MonT In cat1.Tables
                ' Table names ending in "_" (the provider's hidden tables) are left out, as in the batch
                ' import; so are names of 50 characters or more.
                If Mid(MonT.Name, Len(MonT.name), 1) <> "_" And Len(MonT.name) < 50 Then
                    compteur = compteur + 1
                    ReDim Preserve tb(compteur)
                    tb(compteur) = Ret_SansDollar(MonT.Name)
                End If
            Next
        Catch ex As Exception
            ' After a failure the code still goes on to bind tb, which then holds only the names
            ' read before the error, or Nothing.
            MsgBox((Err.Description & ":") + CStr(Err.Number))
        End Try

        ListBox1.DataSource = tb
        If boolOuvert Then XlConnect.Close()
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        MetCatégoriesDansListBox1_bis()

    End Sub
    Private Sub MetCatégoriesDansListBox1_bis()
        ' Créer une liste de toutes les catégories suivies de Nb = 'nombre de fois où elles apparaissent dans l'excel
        Dim CompteurImport As Integer = -1
        Dim MonId As Integer = 20 ' hauteur de l'ide
        ' A name without "$" is given one again, so that it can be used as an OleDb table name in
        ' the query below.
        NomSheetExcel = ListBox1.Items(ListBox1.SelectedIndex)
        If InStr(NomSheetExcel, "$") = 0 Then NomSheetExcel = Ret_AvecDollar(NomSheetExcel)
        Dim i, j As Integer
        Dim NomCol As String
        Dim FeuilArret As Boolean
        Dim zero, InFormat, saGradeI, Pays, Catego As String
        Dim Prenonp, CategoLue As String
        Dim ColumnPrennomNumber, ColumnSexeNumber, ColumnGradeNumber As Integer
        Dim ColumnSaGradeINumber As Integer
        Dim ColumnPaysNumber, ColumnCateNumber, ColumnLigueNumber, ColumnClubNumber As Integer
        Dim ligue, club, NomPrénom As String
        Dim ColonneVinde As Integer
        Dim PrenomPresent, SexePresent, GradePresent, CatePresent, PaysPresent, SaGradeIPresent, ClubPresent, Comité As Boolean
        Dim Prenomok, PrenomPresentOK, SexePresentOK, GradePresentOK, CatePresentOK, ClubPresentOK, ComitéOK, PaysPresentOK, SaGradeIPresentOK As Boolean
        ' Connexion à la feuille Excel

        '*********************************************************************
        'Renvoyer la soiree dans un DataSet
        'On peut utiliser l'oel bd de ExcelSp2
        Dim daexcel As OleDb.OleDbDataAdapter
        Dim myConn As OleDb.OleDbConnection
        Dim MissName As Boolean = False
        Try
            If IsXlSX_file(Path_dossier_source) = True Then
                myConn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=" & Path_dossier_source & ";" & "Extended Properties=""Excel 12.0;""")
            Else
                myConn = New OleDb.OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & Path_dossier_source & ";" & "Extended Properties=Excel 8.0;")
            End If
            ' The provider turns the sheet's first row into column names, so the header is first
            ' looked for among those names.
            daexcel = New OleDb.OleDbDataAdapter("select * from [" & NomSheetExcel & "]", myConn)
            ds = New DataSet
            daexcel.Fill(ds)
            daexcel.TableMappings.Add("Table", NomSheetExcel)
            daexcel.FillSchema(ds.Tables(0), SchemaType.Mapped)
            myConn.Close()
        Catch ex As Exception
            If Err.Number = 5 Then
                MissName = True ' pour travailler avec le ds.property
                MsgBox(Err.Description)
                Exit Sub
            Else
                MsgBox(Err.Description)
                Exit Sub
            End If
        End Try

        ' A Lire dans ds  : 
        ColonneVinde = ds.Tables(0).Columns.Count - 1
        ' Stays False on every early exit, and is set to True only after ListBox2 has been filled.
        ImportRéussi = False
        FeuilArret = False
        Dim ClefTrouvée, SixRéglages As Boolean
        ClefTrouvée = False
        SixRéglages = False
        ' Only columns 0 to 10 (or fewer, as the sheet has) are searched for the name label. The
        ' first matching column becomes the name column.
        For i = 0 To Math.Min(10, ColonneVinde)
            NomCol = ds.Tables(0).Columns(i).ColumnName
            NomCol = SansPrénom(Trim(NomCol))
            If ChercheCh(NomCol, TabLangCur(104)) Or ChercheCh(NomCol, "Name") Or ChercheCh(NomCol, "Nom") Then
                ClefTrouvée = True
                SixRéglages = True
                ColumnPrennomNumber = i
                Exit For
            End If
        Next
        If SixRéglages = False Then
            For j = 1 To 10
                ' Each pass drops the current first row and then tests the new first row, so up to
                ' 10 rows below the provider's header are searched for the name label.
                ' AcceptChanges really removes the deleted row; without it, Rows(0) would still be
                ' the deleted row, and reading its items throws.
                ds.Tables(0).Rows(0).Delete()
                ds.Tables(0).AcceptChanges()
                For i = 0 To Math.Min(10, ColonneVinde)
                    NomCol = SansPrénom(Trim(ds.Tables(0).Rows(0).Item(i).ToString))  ' Pour récup le contenu de la cel
                    If ChercheCh(NomCol, TabLangCur(104)) Or ChercheCh(NomCol, "Name") Or ChercheCh(NomCol, "Nom") Then
                        ClefTrouvée = True
                        FeuilArret = True
                        Exit For
                    End If
                Next
                If FeuilArret = True Then Exit For   ' Si on a trouvé une ligne contenant Name on s'arrete
            Next j
            ' The name label was not found in any of the rows tried, so the sheet cannot be
            ' imported. If the dialog returns "ok" the form closes, and either way nothing is
            ' listed.
            If FeuilArret = False Then
                ' presque toujours le cas car inintéressant
                If MyDialogS(TabLangCur(103)) = "ok" Then
                    ds = Nothing
                    ProgressBar1.Value = 100
                    ProgressBar1.Visible = False
                    Me.Close()
                End If
                Exit Sub
            End If
            ' i still holds the index of the cell where the inner loop left with Exit For.
            ColumnPrennomNumber = i
            ColonneVinde = DerColonne(ds)
            ' The found row is promoted to the header. Each of its cells becomes a column name,
            ' and a blank cell is named after its column letter; for example, column 2 becomes
            ' "C".
            For i = 0 To ColonneVinde
                saGradeI = Trim(ds.Tables(0).Rows(0).Item(i).ToString)
                If Trim(saGradeI) = "" Then
                    If i > 25 Then
                        saGradeI = "XX"
                    Else
                        saGradeI = Mid("ABCDEFGHIJKLMNOPQRSTUVWXYZ", i + 1, 1)
                    End If

                End If

                ' A repeated header text makes the rename throw. The name is doubled until it is
                ' free, so a second blank past column 25 becomes "XXXX" and a third "XXXXXXXX".
                Try
                    ds.Tables(0).Columns(i).ColumnName = saGradeI
                Catch ex As Exception
                    Do While ds.Tables(0).Columns.Contains(saGradeI)
                        saGradeI = saGradeI & saGradeI
                    Loop
                    ds.Tables(0).Columns(i).ColumnName = saGradeI
                End Try
            Next i
            ' The promoted header row is removed, so row 0 is now the first data row.
            ds.Tables(0).Rows(0).Delete()
            ds.Tables(0).AcceptChanges()
        End If
        ProgressBar1.Value = 15
        PrenomPresent = False
        For ColumnSaGradeINumber = 0 To ColonneVinde
            NomCol = ds.Tables(0).Columns(ColumnSaGradeINumber).ColumnName
            NomCol = Trim(NomCol)
            ' If no first-name header matches, the Exit For on the last column keeps
            ' ColumnSaGradeINumber at ColonneVinde instead of one past it. Row reads through it
            ' therefore stay in range, while PrenomPresent stays False. The same pattern is used
            ' in each header search below.
            If ChercheCh(NomCol, "Prénom") Or ChercheCh(UCase(NomCol), "PRENOM") _
            Or ChercheCh(UCase(NomCol), "FIRST") Or ChercheCh(UCase(NomCol), "FORENAME") _
            Or ChercheCh(NomCol, TabLangCur(108)) Then
                PrenomPresent = True
                Exit For
            Else
                If ColumnSaGradeINumber >= ColonneVinde Then Exit For
            End If
        Next ColumnSaGradeINumber
        ProgressBar1.Value = ColonneVinde
        SexePresentOK = False
        For ColumnSexeNumber = 0 To ColonneVinde
            NomCol = ds.Tables(0).Columns(ColumnSexeNumber).ColumnName
            NomCol = Trim(NomCol)
            ' Any header containing "SEXE" or "Sexe" is taken, as ChercheCh decides, and the first
            ' such column wins.
            If ChercheCh(NomCol, "SEXE") Or ChercheCh(NomCol, "Sexe") Then
                SexePresent = True
                Exit For
            Else
                If ColumnSexeNumber >= ColonneVinde Then Exit For
            End If
        Next ColumnSexeNumber
        ProgressBar1.Value = 40
        ' Ici : c'est tout bon les 4 colonnes sont importables sauf la catégorie à vérifier
        GradePresentOK = False
        For ColumnGradeNumber = 0 To ColonneVinde
            NomCol = ds.Tables(0).Columns(ColumnGradeNumber).ColumnName
            NomCol = Trim(NomCol)
            If ChercheCh(NomCol, "GRADE") Or ChercheCh(NomCol, "Grade") Then
                GradePresent = True
                Exit For
            Else
                If ColumnGradeNumber >= ColonneVinde Then Exit For
            End If
        Next ColumnGradeNumber
        ProgressBar1.Value = 35
        CatePresentOK = False
        For ColumnCateNumber = 0 To ColonneVinde
            NomCol = ds.Tables(0).Columns(ColumnCateNumber).ColumnName
            NomCol = Trim(UCase(NomCol))
            ' NomCol has already been upper-cased, so the mixed-case tests here only match if
            ' ChercheCh ignores case.
            If ChercheCh(NomCol, "CATE") Or ChercheCh(NomCol, "NPOIDS") Or ChercheCh(NomCol, "CATEGORY") _
            Or ChercheCh(NomCol, "Category") Or ChercheCh(NomCol, "Catégorie") Or ChercheCh(NomCol, "CODE") _
            Or ChercheCh(NomCol, "Code") Then
                CatePresent = True
                Exit For
            Else
                If ColumnCateNumber >= ColonneVinde Then Exit For
            End If
        Next ColumnCateNumber
        ' With no category column, the last column is used for it. Row 0 and every later row that
        ' has a name get the value 0, which the row loop turns into "Sans cat". A row with a blank
        ' name keeps its own cell.
        If CatePresent = False Then
            ' on met cate = 0 dans la dernière colonne
            ColumnCateNumber = ColonneVinde
            ds.Tables(0).Rows(0).Item(ColumnCateNumber) = 0
            CatePresent = True
            Dim nbCate0 As Integer = 0
            For m As Integer = 1 To ds.Tables(0).Rows.Count - 1
                If Trim(ds.Tables(0).Rows(m)(ColumnPrennomNumber).ToString) <> "" Then
                    nbCate0 = nbCate0 + 1
                    ds.Tables(0).Rows(m).Item(ColumnCateNumber) = 0
                End If
            Next
        End If

        ProgressBar1.Value = 50
        ' Club et Ligue
        ClubPresent = False
        For ColumnClubNumber = 0 To ColonneVinde
            NomCol = ds.Tables(0).Columns(ColumnClubNumber).ColumnName
            NomCol = Trim(NomCol)
            If ChercheCh(NomCol, "CLUB") Or ChercheCh(NomCol, "L3") Or ChercheCh(NomCol, "Association") _
            Or ChercheCh(NomCol, "Team") Or ChercheCh(NomCol, TabLangCur(109)) Then
                ClubPresent = True
                Exit For
            Else
                If ColumnClubNumber >= ColonneVinde Then Exit For
            End If
        Next ColumnClubNumber
        ProgressBar1.Value = 70
        Comité = False
        For ColumnLigueNumber = 0 To ColonneVinde
            NomCol = ds.Tables(0).Columns(ColumnLigueNumber).ColumnName
            NomCol = Trim(NomCol)
            ' "Association" is also a club label, so one such column can be chosen as both club
            ' and league.
            If ChercheCh(NomCol, "COMITE") Or ChercheCh(NomCol, "L2") Or ChercheCh(NomCol, "DEPT") Or ChercheCh(NomCol, "Association") _
            Or ChercheCh(NomCol, "LIGUE") Or ChercheCh(NomCol, TabLangCur(110)) Then
                Comité = True
                Exit For
            Else
                If ColumnLigueNumber >= ColonneVinde Then Exit For
            End If
        Next ColumnLigueNumber
        ProgressBar1.Value = 90


        PaysPresent = False

        For ColumnPaysNumber = 0 To ColonneVinde
            NomCol = ds.Tables(0).Columns(ColumnPaysNumber).ColumnName
            NomCol = Trim(NomCol)
            If ChercheCh(NomCol, "L1") Or ChercheCh(NomCol, TabLangCur(111)) Or ChercheCh(NomCol, "Pays") _
            Or ChercheCh(NomCol, "Country") Or ChercheCh(NomCol, "Nation") Then
                PaysPresent = True
                Exit For
            Else
                If ColumnPaysNumber >= ColonneVinde Then Exit For
            End If
        Next ColumnPaysNumber

        j = 0   ' auparavant 1
        CompteurImport = 0
        ' Rows are read from the top. The loop stops at the first row whose category or name is
        ' blank, so rows after such a gap are not imported.
        Do While j <> ds.Tables(0).Rows.Count
            ' The per-row flags start from the sheet-wide ones, so that a blank first name only
            ' affects the current row.
            Prenomok = ClefTrouvée
            PrenomPresentOK = PrenomPresent
            SexePresentOK = SexePresent
            PaysPresentOK = PaysPresent
            SaGradeIPresentOK = SaGradeIPresent
            ComitéOK = Comité
            ClubPresentOK = ClubPresent
            GradePresentOK = GradePresent
            CatePresentOK = CatePresent

            ' on lit la ligne 

            Prenonp = Trim(ds.Tables(0).Rows(j)(ColumnPrennomNumber).ToString)
            If CatePresentOK Then
                CategoLue = Trim(ds.Tables(0).Rows(j)(ColumnCateNumber).ToString)
                If CategoLue = "" Then
                    Prenomok = False           ' Pas de catégorie définie
                    Exit Do
                End If
            End If
            If Prenonp = "" And Prenonp <> "$" Then
                Prenomok = False   ' Si plus de prenoms à ce niveau tout est fait
                Exit Do
            End If

            ' Prénom
            NomPrénom = ds.Tables(0).Rows(j)(ColumnSaGradeINumber).ToString
            If Trim(NomPrénom) = "" Then
                PrenomPresentOK = False                   ' Pas de prénom défini
            End If
            ' The first name is added only when it sits in its own column; for example, "Dupont"
            ' and "Jean" give "Dupont Jean".
            If PrenomPresentOK And ColumnPrennomNumber <> ColumnSaGradeINumber Then Prenonp = Prenonp & " " & NomPrénom

            ' For example, "Jean-Pierre" becomes "Jean_Pierre".
            Prenonp = Replace(Prenonp, "-", "_")  'ComoboParam Marche pas les  Jean-Pierre

            ' Catégorie
            If CatePresentOK Then

                InFormat = Trim(ds.Tables(0).Rows(j)(ColumnCateNumber).ToString)
                If InFormat = "0" Then
                    Catego = "Sans cat"
                Else
                    ' on remet de l'ordre dans la Catégorie si possible  
                    ' d'abord traiter celles à 1 seul élément
                    If InStr(InFormat, "-") = 0 And InStr(InFormat, "+") = 0 Then InFormat = "+" & InFormat
                    If InStr(InFormat, "+") Then InFormat = Mid(InFormat, InStr(InFormat, "+"))

                    zero = Mid(InFormat, 1, 1)
                    If zero = "-" OrElse zero = "+" Then
                        Catego = If(SexePresentOK, Trim(ds.Tables(0).Rows(j)(ColumnSexeNumber).ToString), "") & InFormat
                    ElseIf zero = "0" OrElse zero = "1" OrElse zero = "2" OrElse zero = "3" OrElse zero = "4" OrElse zero = "5" OrElse zero = "6" OrElse zero = "7" OrElse zero = "8" OrElse zero = "9" Then
                        Catego = If(SexePresentOK, Trim(ds.Tables(0).Rows(j)(ColumnSexeNumber).ToString), "") & "+" & InFormat
                    ElseIf zero = "M" OrElse zero = "F" OrElse zero = "W" OrElse zero = "D" Then
                        Catego = InFormat
                    End If
                End If
                ' The "$" ends the category field, and everything before the first "$" is later
                ' read back as the category key.
                Catego = Catego & "$"
            End If ' si on doit importer la catégorie
            ' Grade
            'Grade must come first in Catego

            Dim Grade_SaitGradeI As String = ""
            If boolImportGrade Then

                If GradePresentOK Then
                    ' The grade, when boolImportGrade allows it and a grade column exists, is put
                    ' in front of the name, followed by a space.
                    Grade_SaitGradeI = FormateGradeFFJDA(Trim(ds.Tables(0).Rows(j)(ColumnGradeNumber).ToString)) & " "
                End If
            End If

            ' Nom Prénom et Grade  when all 3 in same cell
            If Prenomok Then
                ' The "$" ends the name field.
                Prenonp = Grade_SaitGradeI & Prenonp & "$"  ' Would be nice to test if present and the right place  "."(coupe)
            End If
            ' Pays
            If PaysPresentOK Then
                Pays = Trim(ds.Tables(0).Rows(j)(ColumnPaysNumber).ToString) & "$"
            End If
            'Département
            If ComitéOK Then
                ligue = Trim(ds.Tables(0).Rows(j)(ColumnLigueNumber).ToString) & "$"
            End If

            If CatePresentOK Then
                If ClubPresentOK Then
                    club = club & "$"
                End If
            End If
            If ClubPresentOK Then
                club = Trim(ds.Tables(0).Rows(j)(ColumnClubNumber).ToString)
            End If


            ' à la fin on imprime dans la table tbdesignations qui est simplement le résultat qui va apparaitre à l'écran.
            CompteurImport = CompteurImport + 1
            ReDim Preserve ListeChoisieIMPORT(CompteurImport)
            ' The record is category$, grade and name$, then country$ and league$ when those
            ' columns exist, then the club with no separator after it. Writing starts at index 1,
            ' so index 0 is not written by this loop.
            ListeChoisieIMPORT(CompteurImport) = strToEncodingWindows1252(Catego & Prenonp & Pays & ligue & club)

            j = j + 1
        Loop
        ' No row read (the first has no name or no category): there is no category to list.
        If CompteurImport = 0 Then Exit Sub
        ' fin de l'imprt excel et début inversmement si l'excel
        ' Puisque dans les meilleurs excel il y a des ligne sans noms entre celles avec noms,
        ' il faut les supprimer ! ATTENTION

        Array.Sort(ListeChoisieIMPORT)

        Dans_Tb_Enlève_la_colonne_ligue_si_tous_de_la_même_ligue(ListeChoisieIMPORT)
        Dans_Tb_Enlève_la_colonne_ligue_si_tous_de_la_même_ligue(ListeChoisieIMPORT)

        ' suivant que l'riginal est access - txt -xls (sépare '$@@') ou excel ! 

        ' Remplissage de Tb sans Blancs

        Dim k2 As Integer = -1
        Dim Ich2 As Integer
        Dim iii As Integer

        ' Blank entries are left out, so tbSansBlancs is filled without gaps from index 0.
        For iii = 0 To UBound(ListeChoisieIMPORT)
            If ListeChoisieIMPORT(iii) <> "" Then
                k2 = k2 + 1
                ReDim Preserve tbSansBlancs(k2)
                tbSansBlancs(k2) = ListeChoisieIMPORT(iii)
            End If
        Next
        Dim compte As Integer = 0
        Dim ICH3 As Integer = -1
        Ich2 = -1


        ' CatEncours holds the category of the group being counted. Every record has a category
        ' field at this point, because a missing category column was replaced by the last column
        ' above.
        Dim CatEncours As String = Mid(tbSansBlancs(0), 1, InStr(tbSansBlancs(0), "$") - 1)
        ' tbcatEtNb sera à la fin remplie par le Nb de chaque cat
        Do
            ICH3 = ICH3 + 1
            If Mid(tbSansBlancs(ICH3), 1, InStr(tbSansBlancs(ICH3), "$") - 1) = CatEncours Then
                compte = compte + 1
            Else

                ' on remplit tbcatEtNb
                Ich2 = Ich2 + 1
                ReDim Preserve tbCatEtNb(Ich2)
                tbCatEtNb(Ich2) = CatEncours & " Nb= " & compte
                compte = 1
            End If
            If ICH3 = UBound(tbSansBlancs) Then
                ' on remplit tbcatEtNb
                CatEncours = Mid(tbSansBlancs(ICH3), 1, InStr(tbSansBlancs(ICH3), "$") - 1)
                Ich2 = Ich2 + 1
                ReDim Preserve tbCatEtNb(Ich2)
                tbCatEtNb(Ich2) = CatEncours & " Nb= " & compte
                compte = 1
            Else
                CatEncours = Mid(tbSansBlancs(ICH3), 1, InStr(tbSansBlancs(ICH3), "$") - 1)
            End If
            If ICH3 >= UBound(tbSansBlancs) Then
                Exit Do
            End If
        Loop
        ListBox1.Visible = False
        ListBox2.Visible = True
        ListBox2.Items.Clear()
        ' ListBox2 takes the place of the sheet list, and its double-click handler finishes the
        ' import.
        ListBox2.DataSource = tbCatEtNb

        ImportRéussi = True
        ds = Nothing
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
    End Sub
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        ' Double Click to select TbcatEtNb
        Dim Cat() As String
        Dim CatEtNb As String = ListBox2.Items(ListBox2.SelectedIndex).ToString
        ' The text before "Nb" is the category, which is kept in NameFichTemp.
        Dim CatMontree() As String = Split(CatEtNb, "Nb")
        NameFichTemp = Trim(CatMontree(0))
        ' ListeChoisie is cleared before it is refilled. If TabDeCATégorie returns Nothing, the
        ' form closes and ListeChoisie stays empty.
        Cat = TabDeCATégorie(CatEtNb)
        Dim ICH As Integer
        For ICH = 0 To UBound(ListeChoisie)
            ListeChoisie(ICH) = ""
        Next
        If Cat Is Nothing Then
            Me.Close()
            Exit Sub
        End If
        Dim FormatCat As String

        For ICH = 0 To UBound(Cat)
            ' Each entry is cut after the first "$", at the position found in Cat(0). The rest
            ' then has its "$" separators turned into "-", and a trailing "-" is dropped. For
            ' example, an entry "M-60$Dupont Jean$FRA$" gives "Dupont Jean-FRA".
            FormatCat = Mid(Cat(ICH), InStr(Cat(0), "$") + 1)
            FormatCat = Replace(FormatCat, "$", "-")
            If Mid(FormatCat, Len(FormatCat)) = "-" Then FormatCat = Mid(FormatCat, 1, Len(FormatCat) - 1)
            ListeChoisie(ICH) = FormatCat
        Next
        Me.Close()
    End Sub

End Class
