Imports Microsoft.Win32
Imports System.ComponentModel

Partial Public Class FormFichExcel

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim i As Integer
    Dim NamF As String
    Dim chtest As String


    Private Sub FormFichExcel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim AppliExcel As Boolean


        ' Errors do not raise here. They are left in Err, and only after the process search does a
        ' non-zero Err.Number show message 129 and close the form.
        On Error Resume Next
        ' The process list is taken before Excel is created, so the new Excel instance can be
        ' identified afterwards as the one missing from this snapshot.
        Dim procExcel As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcesses
        xlApp = CreateObject("Excel.Application")
        xlBook = xlApp.Workbooks.Add
        xlSheet = xlBook.Worksheets(1)
        ''''''''''''''''''''''''''''''''''
        'recherche du processus Excel lancé par ce formulaire
        ' (absent de la liste relevée avant le lancement)
Verif_excel:
        ' Picks the first EXCEL process whose Id was not in the earlier list and stores it in
        ' ProcIdFrmFichExcel. Excel instances that were already running are never picked. If no
        ' new one is found, ProcIdFrmFichExcel keeps its previous value.
        Dim j, i As Integer
        Dim procExcelR As Process() = Process.GetProcesses
        For j = 0 To procExcelR.GetUpperBound(0)
            If procExcelR(j).ProcessName = "EXCEL" Then
                AppliExcel = True
                For i = 0 To procExcel.GetUpperBound(0)
                    If procExcel(i).ProcessName = "EXCEL" Then
                        If procExcelR(j).Id = procExcel(i).Id Then
                            AppliExcel = False
                            Exit For
                        End If
                    End If
                Next

                If AppliExcel = True Then
                    ProcIdFrmFichExcel = procExcelR(j).Id
                    Exit For
                End If
            End If
        Next
        '''''''''''''''''''''''''

        If Err.Number = 0 Then
            ButtAide.Text = TabLangCur(132)
            '-Choix du fichier Excel à importer
            NamF = CherchFichImp()
            ' The string "cancel" means no file was chosen. The form stays open with an empty
            ' sheet list.
            If NamF = "cancel" Then
                Exit Sub
            End If
            '-Ouvre le document Excel choisi
            xlBook = xlApp.Workbooks.Open(NamF)
            xlBook.Activate()

            Dim N As Integer
            N = xlBook.Sheets.Count
            For i = 1 To N
                ListBox1.Items.Add(xlApp.Worksheets(i).Name)
            Next
            ListBox1.SelectedIndex = 0

        Else

            MsgBox(TabLangCur(129), MsgBoxStyle.OkOnly)
            Me.Close()
            Exit Sub

        End If

    End Sub

    Private Sub ButtCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtCancel.Click

        ' variable globale mise à cancel
        Moduletestparam.FichChoisi = "cancel" 'choix fichier annulé
        RetourAnnulé = True ' donc le chargement des paramètres sera annulé.

        Me.Close()

    End Sub

    Private Sub ButtOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtOK.Click


        Dim Date_Open, Séance, Assoc, Premom As String
        Dim DateOpen_Ligne, assoc_lign As Integer
        Dim Nomprenomtrouv, Prenomtrouv, Paystrouv, Classtrouv, Gradetrouv, Groupetrouv, Clubtrouv As Boolean
        Dim Sugglign1 As Integer = 10
        Dim SuggColm1 As Integer = 20
        Dim Nompren_i, Nom_NumPays, Nom_PrenPays, Nom_LigneSuivant, Nom_PrenLignSuiv As Boolean
        Dim Nom_Gradeligne, Nom_Groupeligne, Prenom_Colonne As Boolean
        Dim iA, iB, iC, iD, iE, [iF], iG, iH, iI, iJ As Integer
        Dim NomPren, NomPrénom, GradeActuel, nation, Groupe As String

        ImportRéussi = False

        If ListBox1.SelectedItem = Nothing Then Exit Sub 'ne rien faire s'il n'y a pas de feuille Excel dans la liste de choix.


        '------------------------------------------

        '-Lit le nom de la feuille Excel que l'on va lire
        Dim NomDeFeuille As String = ListBox1.Items(ListBox1.SelectedIndex)  ' nom de la feuille sélectionnée
        Moduletestparam.FichChoisi = NomDeFeuille ' variable globale
        ' All the later ActiveSheet reads refer to the sheet activated here.
        xlApp.Worksheets(NomDeFeuille).Activate()   'Activation de la feuille sélectionnée dans la listBox

        ' mise à blanc de la liste choisie
        For i As Integer = 0 To 127                             'Balayage de 0 à 127 dans ListeChoisie
            ' ListeChoisie has the same 128 slots that the import loop stops at.
            Moduletestparam.ListeChoisie(i) = ""                   'Tous les éléments à vide
        Next

        Nomprenomtrouv = False
        Nom_LigneSuivant = False
        ' Scans rows 1 to 20 (SuggColm1) and, in each row, columns 1 to 10 (Sugglign1). The first
        ' cell holding a name label fixes the header row in DateOpen_Ligne and the name column in
        ' assoc_lign.
        For DateOpen_Ligne = 1 To SuggColm1 ' on cherche la ligne des titres (colonne des noms)
            For assoc_lign = 1 To Sugglign1
                With xlApp.ActiveSheet
                    Date_Open = .Cells(DateOpen_Ligne, assoc_lign).value
                End With
                Date_Open = SansPrénom(Trim(Date_Open))
                If (ChercheCh(Date_Open, TabLangCur(104)) Or ChercheCh(Date_Open, "Name") Or ChercheCh(Date_Open, "Nom")) Then ' si contient ça c'est la ligne des titres
                    Nom_LigneSuivant = True
                    Nomprenomtrouv = True
                    Exit For
                End If
            Next
            If Nomprenomtrouv Then Exit For
        Next

        ' Excel is closed only when the dialog answers "ok". Any other answer leaves the form and
        ' workbook open so another sheet can be chosen.
        If Nomprenomtrouv = False Then
            If MyDialogS(TabLangCur(103)) = "ok" Then
                xlApp.Workbooks.Close()
                xlApp = Nothing
                ProgressBar1.Value = 100
                ProgressBar1.Visible = False
                If ProcIdFrmFichExcel <> 0 Then Process.GetProcessById(CInt(ProcIdFrmFichExcel)).Kill()
                ProcIdFrmFichExcel = 0
                Me.Close()
                GC.Collect()
            End If
            Exit Sub
        End If
        iA = DateOpen_Ligne ' ligne des titres

        ProgressBar1.Value = 20
        iC = assoc_lign ' colonne des noms du fichier à analyser
        ProgressBar1.Value = 25

        Prenom_Colonne = False
        For iB = 1 To Sugglign1 ' cherche la colonne des prénoms dans la ligne des titres
            With xlApp.ActiveSheet
                Séance = UCase(.Cells(iA, iB).value) ' colonne des prénoms
            End With
            Séance = Trim(Séance)
            If (ChercheCh(Séance, "Prénom") Or ChercheCh(Séance, "First") Or ChercheCh(Séance, "Forename") Or ChercheCh(Séance, TabLangCur(108))) Then ' si la cellule contient l'un de ces mots alors c'est la colonne des prénoms
                Prenom_Colonne = True  ' la colonne des prénoms est trouvée
                Exit For
            End If
            ' Leaving at the last column keeps iB at 10 rather than 11. When no column is found,
            ' the row loop still reads column 10, but Prenom_Colonne stays False and the value is
            ' ignored.
            If iB >= Sugglign1 Then ' si 10 colonnes sont lues sans trouver les prénoms on abandonne
                Exit For
            End If
        Next
        ProgressBar1.Value = 25

        Nom_NumPays = False
        For iD = 1 To Sugglign1 ' cherche la colonne des pays
            With xlApp.ActiveSheet
                Séance = UCase(.Cells(iA, iD).value)
            End With
            Séance = Trim(Séance)
            If (ChercheCh(Séance, "L1") Or ChercheCh(Séance, TabLangCur(111)) Or ChercheCh(Séance, "Pays") Or ChercheCh(Séance, "Country") Or ChercheCh(Séance, "Nation")) Then ' si la cellule contient l'un de ces mots alors c'est la colonne des pays
                Nom_NumPays = True  ' la colonne des pays est trouvée
                Exit For
            End If
            If iD >= Sugglign1 Then
                Exit For
            End If
        Next
        ProgressBar1.Value = 40

        Nom_Gradeligne = False
        For iG = 1 To Sugglign1 ' cherche la colonne des points ou du classement
            With xlApp.ActiveSheet
                Séance = UCase(.Cells(iA, iG).value)
            End With
            Séance = Trim(Séance)
            If (ChercheCh(Séance, "PI") Or ChercheCh(Séance, "RK") Or ChercheCh(Séance, "Class") Or ChercheCh(Séance, TabLangCur(112))) Then
                Nom_Gradeligne = True  ' la colonne du classement est trouvée
                Exit For
            End If
            If iG >= Sugglign1 Then Exit For
        Next
        ProgressBar1.Value = 55

        Nom_Groupeligne = False
        For iH = 1 To Sugglign1 ' cherche la colonne des ligues
            With xlApp.ActiveSheet
                Séance = UCase(.Cells(iA, iH).value)
            End With
            Séance = Trim(Séance)
            If (ChercheCh(Séance, "LIGUE") Or ChercheCh(Séance, "L2") Or ChercheCh(Séance, "League") Or ChercheCh(Séance, TabLangCur(110))) Then
                Nom_Groupeligne = True  ' la colonne des ligues est trouvée
                Exit For
            End If
            If iH >= Sugglign1 Then Exit For
        Next
        ProgressBar1.Value = 70

        Nom_PrenPays = False
        For iI = 1 To Sugglign1 ' cherche la colonne des clubs
            With xlApp.ActiveSheet
                Séance = UCase(.Cells(iA, iI).value)
            End With
            Séance = Trim(Séance)
            If (ChercheCh(Séance, "CLUB") Or ChercheCh(Séance, "L3") Or ChercheCh(Séance, "Association") Or ChercheCh(Séance, "Team") Or ChercheCh(Séance, TabLangCur(109))) Then
                Nom_PrenPays = True  ' la colonne des clubs est trouvée
                Exit For
            End If
            If iI >= Sugglign1 Then Exit For
        Next
        ProgressBar1.Value = 70

        Nom_PrenLignSuiv = False
        For iJ = 1 To Sugglign1 ' cherche la colonne des grades
            With xlApp.ActiveSheet
                Séance = UCase(.Cells(iA, iJ).value)
            End With
            Séance = Trim(Séance)
            If (ChercheCh(Séance, "Grade") Or ChercheCh(Séance, "L4") Or ChercheCh(Séance, "Rank") Or ChercheCh(Séance, TabLangCur(107))) Then
                Nom_PrenLignSuiv = True  ' la colonne des grades est trouvée
                Exit For
            End If
            If iJ >= Sugglign1 Then Exit For
        Next
        ProgressBar1.Value = 90

        iE = iA + 1 ' balayage des lignes suivantes, l'import commence à la ligne qui suit les titres
        [iF] = 0            'index de ListeChoisie
        ' Import starts on the row after the headers and stops at the first row whose name cell is
        ' blank after trimming.
        Do Until (Trim(xlApp.ActiveSheet.Cells(iE, iC).Value) = "")
            ' The flags are copied back from the column search on every row, so an empty cell
            ' drops that field and its separator for this row only.
            Nompren_i = Nom_LigneSuivant
            Prenomtrouv = Prenom_Colonne
            Paystrouv = Nom_NumPays
            Classtrouv = Nom_Gradeligne
            Groupetrouv = Nom_Groupeligne
            Clubtrouv = Nom_PrenPays
            Gradetrouv = Nom_PrenLignSuiv

            With xlApp.ActiveSheet
                NomPren = .Cells(iE, iC).value
            End With

            NomPren = Trim(NomPren)
            If NomPren = "" Then Nompren_i = False

            ' chargement du prénom
            With xlApp.ActiveSheet
                NomPrénom = .Cells(iE, iB).value
            End With

            NomPrénom = Trim(NomPrénom)
            If NomPrénom = "" Then Prenomtrouv = False

            ' The first name is appended only when it sits in a column other than the name column.
            If Prenomtrouv And iC <> iB Then ' le prénom est ajouté au nom s'il est dans une autre colonne
                NomPren += " " & NomPrénom
            End If

            ' Hyphens inside names become spaces because "-" is the separator between fields
            ' below. For example, "AB-CD" is stored as "AB CD".
            NomPren = Replace(NomPren, "-", " ")


            With xlApp.ActiveSheet
                nation = .Cells(iE, iD).value
            End With
            nation = Trim(nation)
            If nation = "" Then Paystrouv = False

            With xlApp.ActiveSheet
                Premom = .Cells(iE, iG).value
            End With
            Premom = Trim(Premom)
            If Premom = "" Then Classtrouv = False

            With xlApp.ActiveSheet
                GradeActuel = .Cells(iE, iH).value
            End With
            GradeActuel = Trim(GradeActuel)
            If GradeActuel = "" Then Groupetrouv = False

            With xlApp.ActiveSheet
                Assoc = .Cells(iE, iI).value
            End With
            Assoc = Trim(Assoc)
            If Assoc = "" Then Clubtrouv = False

            With xlApp.ActiveSheet
                Groupe = .Cells(iE, iJ).value
            End With
            Groupe = Trim(Groupe)
            If Groupe = "" Then Gradetrouv = False
            '---------------------------------------------------------------
            If Nompren_i Then                                 'assemblage des différentes valeurs
                ' Fields are joined with "-", and "#" comes between the country and the ranking.
                ' For example, name "AB CD", country "FRA", ranking "12", league "L" and club "C"
                ' give "AB CD-FRA#12-L-C". Without a ranking the same row gives "AB CD-FRA-L-C".
                If Paystrouv Or Groupetrouv Or Clubtrouv Then NomPren += "-"
            Else
                NomPren = ""
            End If
            If Paystrouv Then
                If Classtrouv Then
                    nation += "#"
                ElseIf Groupetrouv = True Or Clubtrouv = True Then
                    nation += "-"
                End If
            Else ' pays pas dans le fichier
                nation = ""
            End If
            If Classtrouv Then
                If Groupetrouv Or Clubtrouv Then
                    Premom += "-"
                End If
            Else ' classement pas dans le fichier
                Premom = ""
            End If
            If Groupetrouv Then
                If Clubtrouv Then
                    GradeActuel += "-"
                End If
            Else
                GradeActuel = ""
            End If
            If Not Clubtrouv Then Assoc = "" ' club pas dans le fichier


            If Gradetrouv Then
                Groupe = FormateGradeFFJDA(Groupe) & " "
            Else
                Groupe = ""
            End If

            ' copier les valeurs pour chaque participant
            Moduletestparam.ListeChoisie([iF]) = strToEncodingWindows1252(Groupe & NomPren & nation & Premom & GradeActuel & Assoc)

            '---------------------

            [iF] = [iF] + 1
            iE = iE + 1 'incrémente ligne
            ' The counter is raised before this test, so slots 0 to 127 are filled, message 105 is
            ' shown and later rows are never read.
            If [iF] = 128 Then
                MsgBox(TabLangCur(105), MsgBoxStyle.OkOnly, "Info")
                Exit Do
            End If
        Loop

        ' Set only after the loop, so Cancel or a missing header row leave it False as set at the
        ' start.
        ImportRéussi = True
        xlApp.Quit()
        xlApp = Nothing

        ProgressBar1.Value = 100
        ProgressBar1.Visible = False ' on arrête de montrer qu'il y a une progression en cours

        ' Ends only the Excel instance started by this form. Nothing is killed when the Id is 0.
        If ProcIdFrmFichExcel <> 0 Then Process.GetProcessById(CInt(ProcIdFrmFichExcel)).Kill()

        Me.Close()
        GC.Collect()
    End Sub


    ''' <summary>
    ''' This is a case-insensitive substring test, so a header only has to contain the word. It
    ''' returns False when ch1 is longer than ch0, and True for an empty ch1.
    ''' </summary>
    Shared Function ChercheCh(ByVal ch0, ByVal ch1) As Boolean

        Dim b As String
        Dim Testch_i, lon_within, lon_find As Integer
        Dim trouve As Boolean

        ch0 = UCase(ch0)
        ch1 = UCase(ch1)
        lon_within = Len(ch0)
        lon_find = Len(ch1)
        trouve = False

        For Testch_i = 1 To lon_within - lon_find + 1

            b = Mid(ch0, Testch_i, lon_find)

            If b = ch1 Then

                trouve = True
                ChercheCh = trouve

            End If
        Next Testch_i
    End Function

    Private Sub ListBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.Click
        ButtOK.Focus()
    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.DoubleClick
        ' A double-click imports the clicked sheet directly.
        ButtOK_Click(sender, e)
    End Sub

    Private Sub ButtAide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtAide.Click
        Dim A, B, C, D, F, G, H, J, K, L, M, N As String

        A = TabLangCur(113) & vbCr
        B = TabLangCur(114) & vbCr
        F = TabLangCur(115) & vbCr
        G = TabLangCur(116) & vbCr
        H = TabLangCur(117) & vbCr
        J = TabLangCur(118) & vbCr
        K = TabLangCur(119) & vbCr
        L = TabLangCur(120) & vbCr
        M = TabLangCur(121) & vbCr
        N = TabLangCur(122) & vbCr
        C = TabLangCur(123) & vbCr
        D = TabLangCur(124)
        MsgBox(A & B & F & G & H & J & K & L & M & N & C & D, MsgBoxStyle.Information, "Info")

    End Sub

    Private Sub FormFichExcel_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        ' Every repaint gives focus back to OK, so Enter confirms the selected sheet.
        ButtOK.Focus()
    End Sub

End Class
