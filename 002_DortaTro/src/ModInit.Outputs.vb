''' <summary>
''' Shared state and helpers of the Excel imports (single and batch) and of the batch files:
''' the import lists, the table of a batch category's draw and the batch header.
''' </summary>
Partial Module ModInit

    ' The import list without its blank entries ("category$name$country$league$club"), sorted.
    Public tbSansBlancs() As String
    ' The category chosen in the single FFJDA import (the text before "Nb").
    Public NameFichTemp As String = ""
    ' False when the chosen sheet has no category column (batch import).
    Public YesCat As Boolean = False
    ' The category files written by the last batch import.
    Public TabNomsFichiers_LOT() As String
    ' Positions of the table of the batch draw: EntréesDansTab(p - 1) is the entry number that
    ' position p receives (1 the first given out).
    Public EntréesDansTab() As Integer

    ' Batch import options (FormOptionsLot): folder, title, discipline, draw (1 spread, 2 random,
    ' 3 unchanged) and repechage (1 quarter-final, 2 full, 3 double, 4 simple).
    Public LotDossier As String = ""
    Public LotTitre As String = ""
    Public LotDiscipline As String = "1"
    Public LotTirage As Integer = 1
    Public LotRepêchage As Integer = 3

    ' True: the bracket documents go through Word even where OpenOffice is installed (menu of
    ' the main window, kept under MonRegistre "ForceWord").
    Public boolForceWord As Boolean = False

    ' The Office applications whose presence isInstalled tests.
    Public Enum MSApplications
        WORD
        EXCEL
    End Enum

    ''' <summary>
    ''' Case-insensitive substring test of the header searches (FormFichExcel holds it).
    ''' </summary>
    Public Function ChercheCh(ByVal ch0, ByVal ch1) As Boolean
        Return FormFichExcel.ChercheCh(ch0, ch1)
    End Function

    ''' <summary>
    ''' A header in capitals without its first-name labels, which hold "NOM" and "NAME": the
    ''' searches of the name column test what is left, so "Prénom" is passed over and "Nom
    ''' Prénom" is still taken.
    ''' </summary>
    Public Function SansPrénom(ByVal Entête As String) As String
        SansPrénom = UCase(Entête)
        For Each Libellé As String In {"PRÉNOM", "PRENOM", "FIRST NAME", "FIRSTNAME", "FORENAME"}
            SansPrénom = Replace(SansPrénom, Libellé, "")
        Next
    End Function

    ''' <summary>
    ''' True for the workbooks of Excel 2007 and later (.xlsx, .xlsm, .xlsb): the ACE provider
    ''' reads them, Jet the older .xls.
    ''' </summary>
    Public Function IsXlSX_file(ByVal Fichier As String) As Boolean
        Select Case LCase(System.IO.Path.GetExtension(Trim(Fichier)))
            Case ".xlsx", ".xlsm", ".xlsb" : Return True
            Case Else : Return False
        End Select
    End Function

    ''' <summary>
    ''' The sheet name as shown to the user: the provider's table name without its quotes and "$"
    ''' ("Sheet1$" gives "Sheet1", "'Poule A$'" gives "Poule A").
    ''' </summary>
    Public Function Ret_SansDollar(ByVal NomTable As String) As String
        Dim s As String = Trim(NomTable)
        If Len(s) > 1 And Left(s, 1) = "'" And Right(s, 1) = "'" Then s = Mid(s, 2, Len(s) - 2).Replace("''", "'")
        Return Replace(s, "$", "")
    End Function

    ''' <summary>
    ''' The provider's table name of a sheet shown without its "$" ("Sheet1" gives "Sheet1$").
    ''' </summary>
    Public Function Ret_AvecDollar(ByVal NomFeuille As String) As String
        Return Trim(NomFeuille) & "$"
    End Function

    ''' <summary>
    ''' The last column whose cell in the first row (the header found lower down) is not blank.
    ''' </summary>
    Public Function DerColonne(ByVal ds As DataSet) As Integer
        Dim T As DataTable = ds.Tables(0)
        For c = T.Columns.Count - 1 To 0 Step -1
            If T.Rows.Count > 0 AndAlso Trim(T.Rows(0).Item(c).ToString) <> "" Then Return c
        Next
        Return T.Columns.Count - 1
    End Function

    ''' <summary>
    ''' The grade as a short prefix that sorts the names of a category: "1er DAN" gives "1D",
    ''' "2ème dan" "2D", a colour its first three letters ("MARRON" gives "MAR").
    ''' </summary>
    Public Function FormateGradeFFJDA(ByVal Grade As String) As String
        Dim g As String = UCase(Trim(Grade))
        If g = "" Then Return ""
        If InStr(g, "DAN") <> 0 Or (IsNumeric(Left(g, 1)) And Right(g, 1) = "D") Then
            Return CStr(Val(g)) & "D"
        End If
        Return Left(Replace(g, " ", ""), 3)
    End Function

    ''' <summary>
    ''' Drops the league field (the one before the club) of every entry when all the entries hold
    ''' the same one; called twice, it drops the country too when it is the same for all. Entries
    ''' without league and club fields are left as they are.
    ''' </summary>
    Public Sub Dans_Tb_Enlève_la_colonne_ligue_si_tous_de_la_même_ligue(ByRef tb() As String)
        If tb Is Nothing Then Exit Sub
        Dim Valeur As String = Nothing
        For Each e In tb
            If e Is Nothing OrElse e = "" Then Continue For
            Dim champs() As String = Split(e, "$")
            If UBound(champs) < 3 Then Exit Sub
            Dim v As String = champs(UBound(champs) - 1)
            If Valeur Is Nothing Then Valeur = v
            If v <> Valeur Then Exit Sub
        Next
        If Valeur Is Nothing Then Exit Sub
        For i = 0 To UBound(tb)
            If tb(i) Is Nothing OrElse tb(i) = "" Then Continue For
            Dim champs As New List(Of String)(Split(tb(i), "$"))
            champs.RemoveAt(champs.Count - 2)
            tb(i) = Join(champs.ToArray, "$")
        Next
    End Sub

    ''' <summary>
    ''' The entries of tbSansBlancs of one category, given as listed ("M-66 Nb= 12"): those whose
    ''' text before the first "$" is the category. Nothing when there is none.
    ''' </summary>
    Public Function TabDeCATégorie(ByVal CatEtNb As String) As String()
        Dim Cat As String = Trim(Split(CatEtNb, " Nb=")(0))
        If tbSansBlancs Is Nothing Then Return Nothing
        Dim L As New List(Of String)
        For Each e In tbSansBlancs
            If InStr(e, "$") <> 0 AndAlso Mid(e, 1, InStr(e, "$") - 1) = Cat Then L.Add(e)
        Next
        If L.Count = 0 Then Return Nothing
        Return L.ToArray
    End Function

    ''' <summary>The entries of one code of the batch import of a workbook read through Excel.</summary>
    Public Function TabDeCATégoriePC(ByVal CodeEtNb As String) As String()
        Return TabDeCATégorie(CodeEtNb)
    End Function

    ''' <summary>
    ''' Loads EntréesDansTab for the table that n competitors need (8, 16, 32 or 64 positions):
    ''' the order in which the draw gives the positions out (ModTirage.OrdreDesPlaces).
    ''' </summary>
    Public Sub ChargEntréesDsTab(ByVal n As Integer)
        Dim Taille As Integer = Math.Min(TailleDuTableau(n), 64)
        Dim Ordre() As Integer = OrdreDesPlaces(Taille)
        ReDim EntréesDansTab(Taille - 1)
        For k = 0 To Taille - 1
            EntréesDansTab(Ordre(k) - 1) = k + 1
        Next
    End Sub

    ''' <summary>The number of positions of the table loaded by ChargEntréesDsTab.</summary>
    Public Function TailleTabEnCours() As Integer
        If EntréesDansTab Is Nothing Then Return 0
        Return UBound(EntréesDansTab) + 1
    End Function

    ''' <summary>
    ''' A seeded entry ("Name-*Club") without the stars after its dashes ("Name-Club").
    ''' </summary>
    Public Function strAprèsTiretSansEtoiles(ByVal Entrée As String) As String
        Dim s As String = Entrée
        While InStr(s, "-*") <> 0
            s = Replace(s, "-*", "-")
        End While
        Return s
    End Function

    ''' <summary>
    ''' The batch draw of the table loaded by ChargEntréesDsTab: the seeded entries (TbCat) take the
    ''' first positions given out, the others of Brin follow in random order. Returns the table,
    ''' position by position ("" for a bye).
    ''' </summary>
    Public Function Tirage_de_TB(ByVal Brin() As String, ByVal TbCat() As String) As String()
        Dim Taille As Integer = TailleTabEnCours()
        Dim Liste As New List(Of String)
        If TbCat IsNot Nothing Then Liste.AddRange(TbCat)
        Dim Autres As New List(Of String)
        Dim Hasard As New Random
        For Each b In Brin
            If b IsNot Nothing AndAlso Trim(b) <> "" AndAlso Not Liste.Contains(b) Then Autres.Insert(Hasard.Next(Autres.Count + 1), b)
        Next
        Liste.AddRange(Autres)
        Dim Tb(Taille - 1) As String
        For p = 0 To Taille - 1
            Tb(p) = ""
        Next
        For k = 0 To Math.Min(Liste.Count, Taille) - 1
            Tb(Array.IndexOf(EntréesDansTab, k + 1)) = Liste(k)
        Next
        Return Tb
    End Function

    ''' <summary>
    ''' Header of a category file written by a batch import for nb competitors (FormOptionsLot's
    ''' choices): title, folder, table code, date, discipline. Returns the draw to make: 1 spread,
    ''' 2 random, 3 unchanged.
    ''' </summary>
    Public Function int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH(ByVal nb As Integer, ByRef TH() As String) As Integer
        ReDim TH(9)
        For i = 0 To 9
            TH(i) = ""
        Next
        TH(0) = LotTitre
        TH(1) = If(Right(LotDossier, 1) = "\", Left(LotDossier, Len(LotDossier) - 1), LotDossier)
        TH(4) = DateSysVersAAAAMMJJHHMMSS(Now.ToString)
        TH(5) = LotDiscipline
        Select Case nb
            Case Is <= 2 : TH(3) = "20"
            Case 3 : TH(3) = "30"
            Case 4 : TH(3) = "40"
            Case 5 : TH(3) = "50"
            Case 6 : TH(3) = "61"
            Case Is > 64 : TH(3) = "128"
            Case Else
                Dim Taille As Integer = TailleDuTableau(nb)
                If Taille = 8 Then
                    TH(3) = If(LotRepêchage = 2, "81", "84")
                Else
                    ' 1 quarter-final (federal table) where the table has one, 2 full, 3 double, 4 simple.
                    TH(3) = CStr(Taille) & Choose(LotRepêchage, If(Taille < 64, "5", "3"), "1", "3", "4")
                End If
        End Select
        TH(9) = "Header réservé"
        Return LotTirage
    End Function

    ''' <summary>
    ''' Closes the Excel of the imports: quits it and ends the process that was started for it.
    ''' </summary>
    Public Sub FermeExcel()
        Try
            If xlApp IsNot Nothing Then xlApp.Quit()
        Catch
        End Try
        xlSheet = Nothing : xlBook = Nothing : xlApp = Nothing
        Try
            If ProcIdModExcellLot <> 0 Then Process.GetProcessById(CInt(ProcIdModExcellLot)).Kill()
        Catch
        End Try
        ProcIdModExcellLot = 0
        GC.Collect()
    End Sub
End Module
