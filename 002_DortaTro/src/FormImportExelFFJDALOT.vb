' Lists the sheets of the workbook whose path is in NamF, reads the chosen sheet through OLE DB
' and finds its columns by matching header text for name, first name, sex, grade, category, club,
' league and country. Each row becomes one "$"-separated record in ListeChoisieIMPORT. The records
' are sorted and counted per category, and the counts are shown in CheckedListBox1. On OK, each
' checked category is expanded by TabDeCATégorie, laid out in a header array TH, drawn or placed
' by the lot routines, and written as a UTF-8 ".chp" file whose path is appended to
' TabNomsFichiers_LOT. Load must run first because it sets Path_dossier_source, and ButtonOK_Click
' chooses its stage by whether ListBox1 is still visible.
Option Explicit On
Imports System.Text

Public Class FormImportExelFFJDALOT
    ''' <summary>
    ''' Filled by AjouteTbàBigTabCaisse and reset to a single empty slot by
    ''' MetLotTirageRépartitionDansTH.
    ''' </summary>
    Dim TabBigCaisse() As String
    Dim i As Integer
    Dim chtest As String
    Dim tbCatEtNb() As String
    Dim TabTypEXT() As String
    ''' <summary>
    ''' Read only by DéjàDansTabIndicesAléatoires, where Nothing counts as an empty set.
    ''' </summary>
    Dim TabIndicesAléatoires() As Integer
    ''' <summary>
    ''' Set when the user answers Yes before the files are written, and cleared after the loop so a
    ''' later run asks again.
    ''' </summary>
    Dim boolPrint As Boolean = False
    Dim SheetList As New ArrayList ' pour la liste des Sheets dans un Excel
    ''' <summary>
    ''' Copied from NamF by ImporteSansExcel and reused by MetCatégoriesDansListBox1_bis to open the
    ''' same workbook a second time.
    ''' </summary>
    Dim Path_dossier_source As String
    Dim NomSheetExcel As String = ""
    ''' <summary>
    ''' Used only to list the sheets; it is opened and closed within ImporteSansExcel.
    ''' </summary>
    Dim XlConnect As ADODB.Connection = New ADODB.Connection
    Dim xlsSheet As Object
    ''' <summary>
    ''' Replaced on every sheet read and set to Nothing once the categories are listed or the import
    ''' is cancelled.
    ''' </summary>
    Dim ds As New DataSet
    Private Sub FormImportExelFFJDALOT_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Call ModInit.FermeExcel()
    End Sub
    ''' <summary>
    ''' Fills ListBox1 with sheet names and preselects the first, so a double-click or OK works
    ''' without an explicit pick.
    ''' </summary>
    Private Sub FormImportExelLOT_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label1.Visible = False
        Label1.Text = TabLangCur(293)

        ImporteSansExcel()
        If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = 0
        ListBox1.BringToFront()
    End Sub
    ''' <summary>
    ''' Returns at once when NamF is "cancel", which leaves ListBox1 empty.
    ''' </summary>
    Private Sub ImporteSansExcel()
        Path_dossier_source = NamF
        If Path_dossier_source = "cancel" Then
            Exit Sub
        End If

        Dim ListSheets() As String, sheet As Object
        Dim intIC As Integer
        Dim boolOuvert As Boolean = False
        Try
            Dim boolXLSX As Boolean
            boolXLSX = True
            ' boolXLSX is always True, so the ACE provider is used when IsXlSX_file reports True
            ' and Jet 4.0 otherwise; HDR=YES makes the first sheet row the column names and IMEX=1
            ' reads mixed columns as text.
            If boolXLSX = IsXlSX_file(NamF) Then

                ' créer cat
                ' lire la liste des sheets dans Sheetlist
                XlConnect.Open("Provider=Microsoft.ACE.OLEDB.12.0;Data Source='" & Path_dossier_source & "';Extended Properties=""Excel 12.0 Xml;HDR=YES;IMEX=1""", "", "", -1)
            Else
                XlConnect.Open("provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Path_dossier_source & "';Extended Properties=Excel 8.0;", "", "", -1)
            End If
            boolOuvert = True
            ' Starting at -1 puts the first kept sheet at index 0.
            intIC = -1
            Dim cat As New ADOX.Catalog
            'CREATION du catalog with the connectionstring
            cat.ActiveConnection = XlConnect

            'Loop the catalog to list the tables in the excel
            For Each sheet In cat.Tables
                ' Table names whose last character is "_" are not listed; the rest are stored
                ' after Ret_SansDollar.
                If Mid(sheet.Name, Len(sheet.name), 1) <> "_" Then
                    intIC = intIC + 1
                    ReDim Preserve ListSheets(intIC)
                    ListSheets(intIC) = Ret_SansDollar(sheet.Name)
                End If
            Next
        Catch ex As Exception
            ' On any failure ListSheets stays Nothing or partly filled, yet it is still bound
            ' below.
            MsgBox("Erreur ligne 100 ; " & Err.Description & ":" & Err.Number)
        End Try

        ListBox1.DataSource = ListSheets
        ' boolOuvert is True only once Open has succeeded, so a failed open is not closed.
        If boolOuvert Then XlConnect.Close()
    End Sub
    ''' <summary>
    ''' Reads the selected sheet, locates the columns, builds one record per row and groups them by
    ''' category; YesCat is left False when no category column exists so the caller can stop.
    ''' </summary>
    Private Sub MetCatégoriesDansListBox1_bis()
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        NomSheetExcel = ListBox1.Items(ListBox1.SelectedIndex)
        ' The list shows names without "$", and Ret_AvecDollar restores the form needed as the OLE
        ' DB table name.
        If InStr(NomSheetExcel, "$") = 0 Then NomSheetExcel = Ret_AvecDollar(NomSheetExcel)

        ' pour recupérer les entête des colonnes du sheet
        Dim Adapter As OleDb.OleDbDataAdapter
        Dim DBConnect As OleDb.OleDbConnection

        Dim boolAqueErreur_189 As Boolean = False
        Try
            Dim boolXLSX As Boolean
            boolXLSX = True
            If boolXLSX = IsXlSX_file(Path_dossier_source) Then
                DBConnect = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source='" & Path_dossier_source & "';Extended Properties=""Excel 12.0 Xml;HDR=YES;IMEX=1""")
            Else
                DBConnect = New OleDb.OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Path_dossier_source & "';Extended Properties=Excel 8.0;")
            End If
            Adapter = New OleDb.OleDbDataAdapter("select * from [" & NomSheetExcel & "]", DBConnect)
            ds = New DataSet
            Adapter.Fill(ds)

            'Here we are mapping the Excel fields in the object
            Adapter.TableMappings.Add("Table", NomSheetExcel)
            ' FillSchema is run after the mapping so the schema is applied to the table already
            ' filled by Fill.
            Adapter.FillSchema(ds.Tables(0), SchemaType.Mapped)
            Dim DV As New DataView
            DV.Table = ds.Tables(0)
            DBConnect.Close()
        Catch ex As Exception
            ' Error 5 gets its own message; any failure ends the method with YesCat still False.
            Select Case Err.Number
                Case 5
                    boolAqueErreur_189 = True
                    MsgBox("Erreur ligne 153 ; " & Err.Description)
                Case Else
                    MsgBox(Err.Description)
            End Select
            Exit Sub
        End Try

        Dim derCOl As Integer = ds.Tables(0).Columns.Count - 1
        ImportRéussi = False

        ' True once a column recognised as the name column is found, first among the headers, then
        ' among the data rows.
        Dim boolHDR_OK As Boolean = False ' HDR avec Category et ses alias est réservée
        Dim boolHDR_OK_bis As Boolean = False
        Dim j As Integer
        Dim ContenuMin As String
        Dim intColNom As Integer
        Dim NomDonné As String
        Dim PrenomDonné As String
        Dim GradeEnForce As String
        Dim FauxCat As Boolean
        Dim FauxNOM As Boolean
        Dim FauxPRENOM As Boolean
        Dim FauxSEXE As Boolean
        Dim FauxL1 As Boolean
        Dim FauxL2 As Boolean
        Dim FauxL3 As Boolean
        Dim FauxGRADE As Boolean
        Dim CléCatEtNb As String, aq As String
        Dim Pays As String, Ligue As String, Club As String
        Dim profj As Integer
        Dim strPoint As String

        Dim j_Liste As Integer = -1
        Dim i1 As Integer
        Dim i3 As Integer
        Dim i4 As Integer
        Dim i6 As Integer
        Dim i7 As Integer
        Dim i8 As Integer
        Dim i10 As Integer
        Dim TailleColonne As Integer = 20

        ' The first matching column wins because of the jump out of the loop, which also leaves j
        ' on that column.
        For j = 0 To derCOl
            NomDonné = ds.Tables(0).Columns(j).ColumnName
            NomDonné = SansPrénom(Trim(NomDonné))

            If ChercheCh(NomDonné, TabLangCur(104)) Or ChercheCh(NomDonné, "Name") Or ChercheCh(NomDonné, "Nom") Then
                boolHDR_OK = True
                boolHDR_OK_bis = True
                intColNom = j
                GoTo LBLsuiteC
            End If
        Next j
LBLsuiteC:
        ' No name header among the column names: each pass deletes the current first row and tests
        ' the new first row, for at most ten passes; AcceptChanges removes the deleted row so
        ' Rows(0) moves on to the next one.
        If boolHDR_OK = False Then ' inversion ligne header
            profj = 1

            Do
                ds.Tables(0).Rows(0).Delete()
                ds.Tables(0).AcceptChanges()
                For j = 0 To derCOl
                    NomDonné = SansPrénom(Trim(ds.Tables(0).Rows(0).Item(j).ToString))

                    If ChercheCh(NomDonné, TabLangCur(104)) Or ChercheCh(NomDonné, "Name") Or ChercheCh(NomDonné, "Nom") Then
                        boolHDR_OK_bis = True
                        boolHDR_OK = True
                        GoTo LBLsuiteCC
                    End If
                Next j
LBLsuiteCC:
                If boolHDR_OK Then Exit Do
                profj = profj + 1
            Loop While profj <= 10
            ' No name header within the ten passes leads to the cancel dialog at LBLAnnule.
            If boolHDR_OK = False Then
                GoTo LBLAnnule
            End If

            ' on remplace les noms de colonnes par A, B, C...

            derCOl = DerColonne(ds)
            ' j still holds the matching column because the loop was left by the jump to
            ' LBLsuiteC.
            intColNom = j
            ' The found row becomes the header row; a blank cell is named by its position, so a
            ' blank third column (j = 2) becomes "C" and any blank column after the 26th becomes
            ' "XX".
            For j = 0 To derCOl
                NomDonné = Trim(ds.Tables(0).Rows(0).Item(j).ToString)
                If Trim(NomDonné) = "" Then
                    If j > 25 Then NomDonné = "XX" Else NomDonné = Mid("ABCDEFGHIJKLMNOPQRSTUVWXYZ", j + 1, 1)
                End If
                Try
                    ds.Tables(0).Columns(j).ColumnName = NomDonné
                Catch ex As Exception
                    ' A duplicate column name throws, so the name is doubled until it is free; for
                    ' example, "XX" becomes "XXXX", then "XXXXXXXX".
                    Do While ds.Tables(0).Columns.Contains(NomDonné)
                        NomDonné = NomDonné & NomDonné
                    Loop
                    ds.Tables(0).Columns(j).ColumnName = NomDonné
                End Try
            Next
            ' The row used as the header is removed so that it is not imported as a competitor.
            ds.Tables(0).Rows(0).Delete()
            ds.Tables(0).AcceptChanges()

        End If
        ProgressBar1.Value = 15

        Dim boolPourImporterFirstname As Boolean = False
        ' When no column matches, the test on i1 >= derCOl leaves i1 on the last column instead of
        ' derCOl + 1, so reading Item(i1) later stays in range; the six searches below use the
        ' same guard.
        For i1 = 0 To derCOl
            ContenuMin = ds.Tables(0).Columns(i1).ColumnName
            ContenuMin = Trim(ContenuMin)
            If ChercheCh(ContenuMin, "Prénom") Or
               ChercheCh(UCase(ContenuMin), "PRENOM") Or
               ChercheCh(UCase(ContenuMin), "FIRST") Or
               ChercheCh(UCase(ContenuMin), "FORENAME") Or
               ChercheCh(ContenuMin, TabLangCur(108)) Then
                boolPourImporterFirstname = True
                GoTo LBLVuPrenom
            End If

            If i1 >= derCOl Then GoTo LBLVuPrenom
        Next i1
LBLVuPrenom:
        ProgressBar1.Value = derCOl

        Dim boolPourImporterSEXE As Boolean = False

        For i7 = 0 To derCOl
            ContenuMin = ds.Tables(0).Columns(i7).ColumnName
            ContenuMin = Trim(ContenuMin)

            If ChercheCh(ContenuMin, "SEXE") Or ChercheCh(ContenuMin, "Sexe") Then
                FauxSEXE = True
                GoTo LBLVuSEXE
            End If
            If i7 >= derCOl Then GoTo LBLVuSEXE
        Next i7
LBLVuSEXE:

        ProgressBar1.Value = 40
        Dim boolPourImporterGRADE As Boolean = False

        For i8 = 0 To derCOl
            ContenuMin = ds.Tables(0).Columns(i8).ColumnName
            ContenuMin = Trim(ContenuMin)
            If ChercheCh(ContenuMin, "GRADE") Or ChercheCh(ContenuMin, "Grade") Then
                FauxGRADE = True
                GoTo LBLVuGRADE
            End If
            If i8 >= derCOl Then GoTo LBLVuGRADE
        Next i8
LBLVuGRADE:

        ProgressBar1.Value = 35

        Dim boolPourImporterCAT_NB As Boolean = False
        ' The column found here (i6) supplies both the category key and the test for the end of
        ' the data.
        For i6 = 0 To derCOl
            ContenuMin = ds.Tables(0).Columns(i6).ColumnName
            ContenuMin = Trim(ContenuMin)
            If ChercheCh(ContenuMin, "CATE") Or ChercheCh(ContenuMin, "NPOIDS") Or
                ChercheCh(ContenuMin, "CATEGORY") Or
                 ChercheCh(ContenuMin, "Category") Or
                 ChercheCh(ContenuMin, "Catégorie") Or
                 ChercheCh(ContenuMin, "CODE") Or ChercheCh(ContenuMin, "Code") Then
                FauxCat = True
                GoTo LBLVuCAT
            End If
            If i6 >= derCOl Then GoTo LBLVuCAT
        Next i6
LBLVuCAT:
        ' YesCat is read by ListBox1_DoubleClick after this method returns.
        YesCat = FauxCat

        If Not YesCat Then Exit Sub
        ProgressBar1.Value = 50

        Dim boolPourImporterCLUB As Boolean = False

        For i3 = 0 To derCOl
            ContenuMin = ds.Tables(0).Columns(i3).ColumnName
            ContenuMin = Trim(ContenuMin)
            ' "Association" is also matched by the league search below, so one column can fill
            ' both fields.
            If ChercheCh(ContenuMin, "CLUB") Or ChercheCh(ContenuMin, "L3") Or
                    ChercheCh(ContenuMin, "Association") Or
                    ChercheCh(ContenuMin, "Team") Or
                    ChercheCh(ContenuMin, TabLangCur(109)) Then
                boolPourImporterCLUB = True
                GoTo LBLVuCLUB
            End If

            If i3 >= derCOl Then GoTo LBLVuCLUB
        Next i3
LBLVuCLUB:
        ProgressBar1.Value = 70

        Dim boolPourImporterLIGUE As Boolean = False
        For i4 = 0 To derCOl
            ContenuMin = ds.Tables(0).Columns(i4).ColumnName
            ContenuMin = Trim(ContenuMin)
            If ChercheCh(ContenuMin, "COMITE") Or ChercheCh(ContenuMin, "L2") Or
                    ChercheCh(ContenuMin, "DEPT") Or ChercheCh(ContenuMin, "Association") Or
                    ChercheCh(ContenuMin, "LIGUE") Or ChercheCh(ContenuMin, TabLangCur(110)) Then
                boolPourImporterLIGUE = True
                GoTo LBLVuLIGUE
            End If

            If i4 >= derCOl Then GoTo LBLVuLIGUE
        Next i4
LBLVuLIGUE:

        ProgressBar1.Value = 90

        Dim boolPourImporterLPays As Boolean = False
        For i10 = 0 To derCOl
            ContenuMin = ds.Tables(0).Columns(i10).ColumnName
            ContenuMin = Trim(ContenuMin)

            If ChercheCh(ContenuMin, "L1") Or ChercheCh(ContenuMin, TabLangCur(111)) Or
                    ChercheCh(ContenuMin, "Pays") Or ChercheCh(ContenuMin, "Country") Or
                     ChercheCh(ContenuMin, "Nation") Then
                boolPourImporterLPays = True
                GoTo LBLVuPays
            End If

            If i10 >= derCOl Then GoTo LBLVuPays
        Next i10
LBLVuPays:
        profj = 0 ' compteur de ligne

        j_Liste = 0 ' index de la list

        ' The per-row flags are copied again on every row because a blank first name switches
        ' FauxPRENOM off for that row only.
        Do Until profj = ds.Tables(0).Rows.Count

            ' j_Liste = colonnes index de la liste en construction
            FauxNOM = boolHDR_OK_bis
            FauxPRENOM = boolPourImporterFirstname
            boolPourImporterSEXE = FauxSEXE
            FauxL1 = boolPourImporterLPays
            FauxL2 = boolPourImporterLIGUE
            FauxL3 = boolPourImporterCLUB
            boolPourImporterGRADE = FauxGRADE
            boolPourImporterCAT_NB = FauxCat

            NomDonné = Trim(ds.Tables(0).Rows(profj).Item(intColNom).ToString)
            ' An empty category or name cell ends the whole loop, not just the row, so rows after
            ' the first blank are never read.
            CléCatEtNb = Trim(ds.Tables(0).Rows(profj).Item(i6).ToString)
            If CléCatEtNb = "" Then
                FauxNOM = False
                GoTo ino
            End If
            If NomDonné = "" And NomDonné <> "$" Then
                FauxNOM = False
                GoTo ino
            End If
            PrenomDonné = ds.Tables(0).Rows(profj).Item(i1).ToString

            If Trim(PrenomDonné) = "" Then FauxPRENOM = False

            ' The first name is appended only when it comes from a column other than the name
            ' column, which avoids doubling the name.
            If FauxPRENOM And intColNom <> i1 Then NomDonné = NomDonné & " " & PrenomDonné

            ' Hyphens in names become underscores, because "$" is later turned into "-" and "-"
            ' then acts as the field separator.
            NomDonné = Replace(NomDonné, "-", "_")

            If boolPourImporterCAT_NB Then
                strPoint = Trim(ds.Tables(0).Rows(profj).Item(i6).ToString)

                ' Builds the category key, e.g. cell "66" with sex "M" gives "+66" and then
                ' "M+66"; "-60" keeps its sign and gives "M-60"; "M+73" is cut back to "+73" and
                ' then the sex is prefixed.
                If InStr(strPoint, "-") = 0 And InStr(strPoint, "+") = 0 Then
                    strPoint = "+" & strPoint
                End If
                If InStr(strPoint, "+") <> 0 Then
                    strPoint = Mid(strPoint, InStr(strPoint, "+"))

                End If
                Select Case Mid(strPoint, 1, 1)
                    Case "-", "+"
                        aq = If(boolPourImporterSEXE, Trim(ds.Tables(0).Rows(profj).Item(i7).ToString), "") & strPoint
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                        aq = If(boolPourImporterSEXE, Trim(ds.Tables(0).Rows(profj).Item(i7).ToString), "") & "+" & strPoint
                    ' A key that already starts with a sex letter (for example "M-60", which has
                    ' no "+" to cut at) is kept as it is.
                    Case "M", "F", "W", "D"
                        aq = strPoint
                    Case Else
                        aq = If(boolPourImporterSEXE, Trim(ds.Tables(0).Rows(profj).Item(i7).ToString), "") & strPoint
                End Select
                ' The "$" ends the category field; the grouping below and ButtonOK_Click cut at
                ' the first "$".
                aq = aq & "$" ' pour indiquer le séparateur des catégories cf la mise des $
            End If
            GradeEnForce = ""
            ' The grade prefix is used only when the global boolImportGrade is set and a grade
            ' column was found.
            If boolImportGrade Then
                If boolPourImporterGRADE Then GradeEnForce = FormateGradeFFJDA(Trim(ds.Tables(0).Rows(profj).Item(i8).ToString)) + " "
            End If

            If FauxNOM = True Then NomDonné = GradeEnForce & NomDonné & "$"
            ' Country and league are set only when their column exists; otherwise the value from
            ' the previous row, or Nothing, is reused.
            If FauxL1 = True Then Pays = Trim(ds.Tables(0).Rows(profj).Item(i10).ToString) & "$"
            If FauxL2 = True Then Ligue = Trim(ds.Tables(0).Rows(profj).Item(i4).ToString) & "$"
            If boolPourImporterCAT_NB = True Then If FauxL3 = True Then Club = Club & "$"
            ' Club is the last field of the record, so it carries no trailing "$".
            If FauxL3 = True Then Club = Trim(ds.Tables(0).Rows(profj).Item(i3).ToString)

            ' j_Liste is raised before storing, so index 0 of ListeChoisieIMPORT is never filled
            ' and is dropped later with the blanks.
            j_Liste = j_Liste + 1

            ReDim Preserve ListeChoisieIMPORT(j_Liste)
            profj = profj + 1
            ' The record reads category$name$country$league$club, for example "M+66$NAME FIRST$"
            ' followed by the location fields.
            ListeChoisieIMPORT(j_Liste) = strToEncodingWindows1252(aq & NomDonné & Pays & Ligue & Club)

        Loop
ino:
        ' No row read (the first has no name or no category): there is no category to list.
        If j_Liste = 0 Then Exit Sub
        ' Sorting the whole strings puts equal category prefixes next to each other, which the
        ' counting loop below needs.
        Array.Sort(ListeChoisieIMPORT) ' on trie la liste by name asc

        ' constitution d'un autre tableau sans les blancs
        Dim y As Integer = -1
        For j = 0 To UBound(ListeChoisieIMPORT)
            ' In VB, Nothing compares equal to "", so the never-filled slot 0 is skipped here too.
            If Not ListeChoisieIMPORT(j) = "" Then
                y = y + 1
                ReDim Preserve tbSansBlancs(y)
                tbSansBlancs(y) = ListeChoisieIMPORT(j)
            End If
        Next

        Dim nn As Integer = 0
        Dim LettreCat As Integer = -1
        Dim NiemeCat As Integer = -1
        Dim IndexCat As String

        ' The category is the text before the first "$" of each record.
        IndexCat = Mid(tbSansBlancs(0), 1, InStr(tbSansBlancs(0), "$") - 1) ' On enlève la mention nom-prénom...
        ' Counts runs of equal categories; e.g. sorted A, A, B gives "A Nb= 2" when B is met and
        ' "B Nb= 1" at the last index, and a single record gives "A Nb= 1" because index 0 matches
        ' itself.
        Do
            LettreCat = LettreCat + 1
            If Mid(tbSansBlancs(LettreCat), 1, InStr(tbSansBlancs(LettreCat), "$") - 1) = IndexCat Then
                nn = nn + 1
            Else
                NiemeCat = NiemeCat + 1
                ReDim Preserve tbCatEtNb(NiemeCat)
                tbCatEtNb(NiemeCat) = IndexCat & " Nb= " & nn
                nn = 1
            End If
            If LettreCat = UBound(tbSansBlancs) Then
                IndexCat = Mid(tbSansBlancs(LettreCat), 1, InStr(tbSansBlancs(LettreCat), "$") - 1)
                NiemeCat = NiemeCat + 1
                ReDim Preserve tbCatEtNb(NiemeCat)
                tbCatEtNb(NiemeCat) = IndexCat & " Nb= " & nn
                nn = 1
            Else
                IndexCat = Mid(tbSansBlancs(LettreCat), 1, InStr(tbSansBlancs(LettreCat), "$") - 1)
            End If
        Loop While LettreCat < UBound(tbSansBlancs)
        ' Hiding ListBox1 switches ButtonOK_Click to the file-writing stage.
        ListBox1.Visible = False
        Me.Text = TabLangCur(130)
        CheckedListBox1.Visible = True
        CheckedListBox1.Items.Clear()
        CheckedListBox1.DataSource = tbCatEtNb
        CheckedListBox1.SelectedIndex = -1
        ImportRéussi = True
        Me.ds = Nothing
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
        Exit Sub
LBLAnnule:
        ' The form is closed only when the dialog answers "ok"; otherwise it stays open on the
        ' sheet list.
        If Moduletestparam.MyDialogS(TabLangCur(103)) = "ok" Then
            Me.ds = Nothing
            ProgressBar1.Value = 100
            ProgressBar1.Visible = False
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' YesCat is cleared first so that a failed read counts as a missing category column and closes
    ''' the form.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        Label1.Visible = True
        YesCat = False
        MetCatégoriesDansListBox1_bis()
        If Not YesCat Then
            If gLangueCur = 1 Then
                MsgBox("Ce classeur Excel ne contient pas de colonne Catégorie !" & vbCr & "Le processus ne peut continuer.")
            Else
                MsgBox("This Excel workbook does not contain a Category column!" & vbCr & "Process canceled.")
            End If
            Me.Close()
        End If
    End Sub
    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Dim repVB As MsgBoxResult
        Label1.Visible = True
        If ListBox1.Visible = True Then
            MetCatégoriesDansListBox1_bis()
        Else
            Dim PathFich As String = ""
            Dim it As Integer
            ' Clears the shared ListeChoisie before any category is processed.
            For it = 0 To UBound(ListeChoisie)
                ListeChoisie(it) = ""
            Next
            ' Nothing checked: the run is flagged as cancelled through boolRetourAnnulé and the
            ' form closes.
            If CheckedListBox1.CheckedItems.Count < 1 Then
                boolRetourAnnulé = True
                MsgBox(TabLangCur(127))
                Me.Close()
            Else

                repVB = MsgBox(TabLangCur(298), vbYesNo, "Info")

                If repVB = MsgBoxResult.Yes Then boolPrint = True
                ProgressBar1.Value = 0
                ' Step is an Integer, so 100 / 3 checked categories is converted to 33.
                ProgressBar1.Step = 100 / CheckedListBox1.CheckedItems.Count
                ProgressBar1.Visible = True
                Dim strBrin As String
                Dim Brin() As String
                Dim lc As Integer
                Dim ic As Integer
                Dim indice As Integer
                Dim TH() As String = Nothing
                Dim sr As String
                Dim intBis As Integer
                Dim intEssai As Integer = -1
                For lc = 0 To CheckedListBox1.CheckedItems.Count - 1
                    ' A Nothing result from TabDeCATégorie stops the whole run and closes the
                    ' form.
                    Brin = TabDeCATégorie(CheckedListBox1.CheckedItems(lc).ToString)
                    If Brin Is Nothing Then
                        Me.Close()
                        Exit Sub
                    End If
                    ' The file name is the category part of the first entry, with invalid
                    ' file-name characters replaced by NomFichierCatégorie.
                    strBrin = "\" & NomFichierCatégorie(Mid(Brin(0), 1, InStr(Brin(0), "$") - 1)) & ".chp"

                    Array.Clear(ListeChoisie, 0, UBound(ListeChoisie) + 1)
                    For ic = 0 To UBound(Brin)
                        ' Drops everything up to the first "$" position of Brin(0) and turns the
                        ' remaining "$" into "-", so "M+66$NAME$FR" would give "NAME-FR".
                        sr = Mid(Brin(ic), InStr(Brin(0), "$") + 1)
                        sr = Replace(sr, "$", "-")
                        ListeChoisie(ic) = sr 'tableau des cat+noms+gr...
                    Next
                    indice = 9
                    ' After the loop ic equals the number of entries; the helper picks the mode
                    ' from that count and fills TH's header slots.
                    intBis = int_LOTS_StyleRepechage_EnfonctionDe_NB_RetourneHeaderDans_TH(ic, TH)
                    ' TH is extended to index 1901 with slots 10 onward blanked; ReDim Preserve
                    ' keeps the header slots below 10.
                    For indice = 10 To 1901
                        ReDim Preserve TH(indice)
                        TH(indice) = ""
                    Next
                    TH(1) = TH(1) & strBrin
                    ModTirage.PathEtNomFich = TH(1)

                    For ic = 0 To UBound(ListeChoisie)
                        If Not Trim(ListeChoisie(ic)) = "" Then
                            ' Entries start at TH(10), matching the range 10 to 73 read by
                            ' MetLotTirageRépartitionDansTH.
                            TH(ic + 10) = Trim(ListeChoisie(ic))
                        End If
                    Next
                    ' Five entries or fewer always use mode 3.
                    If UBound(Brin) < 5 Then intBis = 3
                    TH(8) = "1"  'default

                    ' Mode 1 draws the lot into TH(74) onward, mode 2 passes TH to
                    ' TriAléatoireLot, and mode 3 copies the entries into 64 slots from TH(74), or
                    ' 128 slots from TH(138) when TH(3) is "128".
                    Select Case intBis
                        Case 1
                            Call MetLotTirageRépartitionDansTH(TH)
                        Case 2
                            ModTirage.TriAléatoireLot(TH)
                        Case 3
                            If Not TH(3) = "128" Then
                                For ic = 0 To 63
                                    TH(ic + 74) = Trim(ListeChoisie(ic))
                                Next
                            Else
                                For ic = 0 To 127
                                    TH(ic + 138) = Trim(ListeChoisie(ic))
                                Next
                            End If
                    End Select

                    Try
                        ' TH(2) holds the file name without folder or extension.
                        TH(2) = System.IO.Path.GetFileNameWithoutExtension(ModTirage.PathEtNomFich)

                        Call ModTirage.FixeCodeDisciplineJujitsuDansTH(TH)
                        ' Writes one line per TH element, 1902 lines, in UTF-8; a write or print
                        ' failure only shows a message and the loop goes on.
                        Call System.IO.File.WriteAllLines(ModTirage.PathEtNomFich, TH, Encoding.UTF8)
                        If boolPrint Then ModReports.PrintCat(TH, TH(3), TH(2), TH(0), TH(4))
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                    ' The path is recorded even when writing failed.
                    intEssai = intEssai + 1
                    ReDim Preserve TabNomsFichiers_LOT(intEssai)
                    TabNomsFichiers_LOT(intEssai) = ModTirage.PathEtNomFich
                    ProgressBar1.PerformStep()
                Next

                boolPrint = False
                Me.Close()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Invalid characters become "_", so "66/73" would give "66_73".
    ''' </summary>
    Private Function NomFichierCatégorie(ByVal nom As String) As String
        ' nom de catégorie utilisable comme nom de fichier dans le dossier
        For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
            nom = nom.Replace(c, "_"c)
        Next
        Return nom
    End Function
    Private Function DéjàDansTabIndicesAléatoires(ByVal intNb As Integer) As Boolean
        Dim intI As Integer
        If TabIndicesAléatoires Is Nothing Then Return False
        For intI = 0 To UBound(TabIndicesAléatoires)
            If TabIndicesAléatoires(intI) = intNb Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Returns the trimmed text between the first and second "-", so "NAME - FR" gives "FR"; with
    ''' no "-" it returns "".
    ''' </summary>
    Private Function strEXT(ByVal Entrée As String) As String
        ' format ext - pays
        Dim tbb() As String
        tbb = Split(Entrée, "-")
        If UBound(tbb) > 0 Then
            strEXT = Trim(tbb(1))
        Else
            strEXT = ""
        End If
    End Function
    ''' <summary>
    ''' Compares the trimmed argument with the second "-"-separated part of each entry; an empty
    ''' first entry counts as no entries.
    ''' </summary>
    Private Function DéjàDans_TabTypEXT(ByVal PaysTesté As String) As Boolean
        Dim TempI As Integer, tb() As String
        If TabTypEXT Is Nothing Then Return False
        If Len(TabTypEXT(0)) = 0 Then Return False

        For TempI = 0 To UBound(TabTypEXT)
            tb = Split(TabTypEXT(TempI), "-")
            If tb(1) = Trim(PaysTesté) Then Return True
        Next

        Return False
    End Function
    ''' <summary>
    ''' Returns a 1-based position of nb in the global EntréesDansTab, or 0 when it is absent.
    ''' </summary>
    Private Function intPlaceEntrée(ByVal nb As Integer) As Integer
        'Retourne l'index de i de EntreesDansTab(i) = nb
        Dim i As Integer

        For i = 0 To UBound(EntréesDansTab)
            If EntréesDansTab(i) = nb Then Return i + 1
        Next

        Return 0
    End Function
    ''' <summary>
    ''' Appends Tb after the current content; for example two items already present and three in Tb
    ''' fill indexes 2 to 4, while a Nothing array or a Nothing first slot starts again at index 0.
    ''' </summary>
    Private Sub AjouteTbàBigTabCaisse(ByVal Tb() As String)
        'Ajoute le tableau tb (contenant tous les joueurs sans jamais de doublons) à la grande caisse TabBigCaisse()
        Dim intPlace As Integer
        Dim i As Integer

        If TabBigCaisse Is Nothing OrElse TabBigCaisse(0) Is Nothing Then
            ReDim TabBigCaisse(0)
            intPlace = 0
        Else
            intPlace = UBound(TabBigCaisse) + 1
        End If

        For i = 0 To UBound(Tb)
            ReDim Preserve TabBigCaisse(intPlace)
            TabBigCaisse(intPlace) = Tb(i)
            intPlace = intPlace + 1
        Next
    End Sub

    ''' <summary>
    ''' Works only on the 64 slots TH(10) to TH(73): counts entries up to the first blank into
    ''' nConcurrents, compacts the non-blank ones into Brin, and writes the draw result from TH(74).
    ''' </summary>
    Private Sub MetLotTirageRépartitionDansTH(ByRef TH() As String)
        ReDim TabBigCaisse(0)
        Dim i As Integer, deb As Integer, fin As Integer
        Dim champ As String = ""
        Dim Brin() As String, TbCat() As String, StrCatégorie As String

        For i = 10 To 73
            If Len(Trim(TH(i))) = 0 Then Exit For
        Next
        nConcurrents = i - 10
        ChargEntréesDsTab(nConcurrents)

        ' Brin has 64 slots; slots past the last entry stay Nothing.
        ReDim Brin(63)
        For Each StrCatégorie In Brin
            StrCatégorie = ""
        Next

        deb = -1 'début du tableau brin
        For i = 10 To 73
            If Not Len(Trim(TH(i))) = 0 Then
                deb = deb + 1
                ' One trailing "-" left by the "$" to "-" conversion is removed before the entry
                ' is used.
                If Mid(TH(i), Len(TH(i))) = "-" Then TH(i) = Mid(TH(i), 1, Len(TH(i)) - 1)
                Brin(deb) = TH(i)
            End If
        Next

        fin = -1
        For i = 0 To UBound(Brin)
            ' Entries containing "-*" are replaced by the result of strAprèsTiretSansEtoiles,
            ' which is also collected in TbCat; TbCat stays Nothing when there is none.
            If InStr(Brin(i), "-*") <> 0 Then
                fin = fin + 1
                ReDim Preserve TbCat(fin)
                TbCat(fin) = strAprèsTiretSansEtoiles(Brin(i))
                Brin(i) = TbCat(fin)
            End If
        Next

        'C'est parti
        Dim tbTirageLots() As String = Tirage_de_TB(Brin, TbCat)

        ' The draw result fills TH from index 74, one slot per element.
        For i = 74 To 74 + UBound(tbTirageLots)
            TH(i) = tbTirageLots(i - 74)
        Next
    End Sub
    ''' <summary>
    ''' Needs at least three "-"-separated parts per entry; if any entry has fewer, the input is
    ''' returned unsorted, otherwise it is sorted in place by the third part using the
    ''' keys-and-items form of Array.Sort.
    ''' </summary>
    Private Function TabTriéSurExt(ByVal tb() As String) As String()
        ' Retourne un tableau trié sur les Ext
        ' format First Last cat - Ext
        Dim tb_Ext() As String
        Dim NielmeTime As Integer = -1
        Dim tbb() As String
        Dim j As Integer
        For j = 0 To UBound(tb)
            tbb = Split(tb(j), "-")
            If UBound(tbb) < 2 Then
                Return tb ' pas d'extension dans le cas FFJDA
            Else
                NielmeTime = NielmeTime + 1
                ReDim Preserve tb_Ext(NielmeTime)
                tb_Ext(NielmeTime) = tbb(2)
            End If
        Next
        Array.Sort(tb_Ext, tb)
        Return tb
    End Function
    Private Sub LabelToutSelectionner_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Checks every category whose count after "Nb=" is above 1, so "M+66 Nb= 3" is checked and
    ''' "M+66 Nb= 1" is not.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Dim i As Integer
        Dim strNb() As String
        For i = 0 To CheckedListBox1.Items.Count - 1
            strNb = Split(CheckedListBox1.Items(i).ToString, "Nb=")
            If UBound(strNb) > 0 And Val(Trim(strNb(1))) > 1 Then
                CheckedListBox1.SetItemChecked(i, True)
            End If
        Next
    End Sub
    Private Sub FormImportExelFFJDALOT_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged

    End Sub

    ' Comparer Class to reverse ('DESC') the lists
    Private Class myReverserClass
        Implements IComparer

        ' Call CaseInsensitiveComparer.Compare with the parameters reversed.
        Function Compare(ByVal x As [Object], ByVal y As [Object]) As Integer _
       Implements System.Collections.IComparer.Compare
            ' With the arguments swapped, comparing "a" with "B" returns a positive value, so "B"
            ' sorts first.
            Return (New CaseInsensitiveComparer()).Compare(y, x)
        End Function

    End Class

End Class
