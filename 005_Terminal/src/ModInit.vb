Imports System.IO

''' <summary>
''' ModInit: the shared members that the table screens of Terminal and of DortaTro use and that no
''' file holds. Written once here and linked by DortaTro, whose own part of ModInit stands in
''' another Partial Module ModInit. The logic follows the members of the same names in IxtaZo's
''' ModuleInit.cs and PodiumPrj's Module1.vb.
''' </summary>
Partial Module ModInit

#Region "Variables"

    'Chemin du .chp donné sur la ligne de commande (Terminal.exe "fichier.chp"), "" sinon
    Public Fcom As String = ""

    Public MonRegistre As String = "HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice"

    'Ouvert en ajout (réseau) : SavegTabDnsFich garde alors la plus longue des deux lignes
    Public OuvertPourAjout As Boolean = False

    'Nombre de tapis affichés par l'écran Ecran (1 à 8)
    Public ChoixNTapis As Integer = 8

    'Le tableau de poules en cours (une signature de chiffres, un chiffre par poule)
    Public strCodeDuTableauDePoulesEnCours As String = ""
    Public TabDePoulesAvecTabFinalDes1ersEt2èmes As Boolean = False

    'La form principale qui a ouvert le tableau, et la form du tableau 128 en cours
    Public FrmTempPublic2 As Object
    Public FrmTempPublic As Form

    'Le combat en cours
    Public NomDuBlanc As String
    Public NomduRouge As String
    Public NomDuVainqueur As String
    Public PointsDuVainqueur As String
    Public PointsDuPerdant As String
    Public SePrépareBlanc As String
    Public SePrépareRouge As String
    Public AfficheFinale As String

    'Contrôles des tableaux, indice = numéro du TextBox
    Public TabCtrls(300) As Control
    Public TabCtrls2(300) As Control
    Public TabCtrls128(0) As Control

    'Table d'avancement du tableau principal ouvert (Tab64DRFAvanceText, Tab64RIAvanceText...)
    Public TabMAINbisAvanceText(,) As Integer

    'Résultats des combats : ligne = n° du combat - 1 ; colonnes rouge, blanc, vainqueur, points
    Public Tab64DRFresults(80, 3) As String
    Public Tab64SRFresults(72, 3) As String
    Public Tab64RIresults(124, 3) As String

#End Region

#Region "Contrôles"

    ''' <summary>
    ''' Le nombre contenu dans un nom de contrôle : "TextBox12" donne 12, un nom sans chiffre 0.
    ''' </summary>
    Public Function ExtrNb(ByVal Nom As String) As Integer
        Dim ch As String = SeulsLesChiffres(Nom)
        If ch = "" Then Return 0
        Return CInt(ch)
    End Function

    ''' <summary>
    ''' Les seuls chiffres d'une chaîne, dans leur ordre : "TextBox12" donne "12".
    ''' </summary>
    Public Function SeulsLesChiffres(ByVal ch As String) As String
        Dim C As String = ""
        Dim i As Integer
        For i = 1 To Len(ch)
            If InStr("0123456789", Mid(ch, i, 1)) > 0 Then C = C & Mid(ch, i, 1)
        Next
        Return C
    End Function

    ''' <summary>
    ''' Le TextBox de frm dont le nom porte le numéro id (TextBox + id), Nothing s'il n'y en a pas.
    ''' </summary>
    Public Function RenvoieCtrlTEXT(ByVal id As Integer, ByVal frm As Object) As TextBox
        Dim Ctrl As Control
        For Each Ctrl In frm.Controls
            If TypeOf Ctrl Is TextBox Then
                If ExtrNb(Ctrl.Name) = id Then Return Ctrl
            End If
        Next Ctrl
        Return Nothing
    End Function

    ''' <summary>
    ''' Le contrôle "TextBox" + id de frm, cherché aussi dans ses conteneurs, Nothing s'il n'y en a pas.
    ''' </summary>
    Public Function RenvoieCtrl(ByVal id As Integer, ByVal frm As Object) As Control
        Dim Trouvés() As Control = frm.Controls.Find("TextBox" & id, True)
        If Trouvés.Length = 0 Then Return Nothing
        Return Trouvés(0)
    End Function

    ''' <summary>
    ''' Vide le texte de tous les TextBox de frm.
    ''' </summary>
    Public Sub EffaceCTRLTEXTES(ByVal frm As Object)
        Dim Ctrl As Control
        For Each Ctrl In frm.Controls
            If TypeOf Ctrl Is TextBox Then Ctrl.Text = ""
        Next Ctrl
    End Sub

#End Region

#Region "Résultats dans gTab"

    ''' <summary>
    ''' Range le tableau de résultats dans gTab : 4 lignes par combat à partir de 801 (RESULTSdeb),
    ''' la ligne i du tableau va de gTab(801 + 4 * i) à gTab(804 + 4 * i).
    ''' </summary>
    Public Sub SauveResultsDsgTab(ByVal TabResults(,) As String)
        Dim i, k As Integer
        For i = 0 To UBound(TabResults, 1)
            For k = 0 To 3
                gTab(801 + 4 * i + k) = TabResults(i, k)
            Next k
        Next i
    End Sub

    ''' <summary>
    ''' Recharge le tableau de résultats depuis gTab, à l'inverse de SauveResultsDsgTab.
    ''' </summary>
    Public Sub ChargegTabresults(ByVal TabResults(,) As String)
        Dim i, k As Integer
        For i = 0 To UBound(TabResults, 1)
            For k = 0 To 3
                TabResults(i, k) = gTab(801 + 4 * i + k)
            Next k
        Next i
    End Sub

#End Region

#Region "Fichiers"

    ''' <summary>
    ''' Alt+F : fusionne un autre fichier de la même catégorie (même tirage) avec gPthFichCat.
    ''' Chaque ligne vide du fichier en cours reçoit la ligne de l'autre fichier ; le résultat est
    ''' enregistré dans gPthFichCat.
    ''' </summary>
    Public Sub FusionAvecgPthFichCat()
        Dim f As New OpenFileDialog
        Dim Autre() As String
        Dim i As Integer

        f.Title = TabLangCur(220) & " " & Path.GetFileName(gPthFichCat) & " - " & TabLangCur(222)
        f.Filter = "chp files (*.chp)|*.chp"
        f.InitialDirectory = Path.GetDirectoryName(gPthFichCat)
        If f.ShowDialog() <> DialogResult.OK Then Exit Sub

        Try
            Autre = File.ReadAllLines(f.FileName, System.Text.Encoding.UTF8)
        Catch ex As Exception
            MsgBox(TabLangCur(224) & " " & f.FileName)
            Exit Sub
        End Try

        'Le tirage (gTab(74) à gTab(137)) doit être le même dans les deux fichiers
        For i = 74 To 137
            If i > UBound(Autre) OrElse Trim(Autre(i)) <> Trim(gTab(i)) Then
                MsgBox(TabLangCur(223))
                Exit Sub
            End If
        Next i

        For i = 0 To Math.Min(UBound(gTab), UBound(Autre))
            If Trim(gTab(i)) = "" And Trim(Autre(i)) <> "" Then gTab(i) = Autre(i)
        Next i
        SavegTabDnsFich()
        MsgBox(TabLangCur(221))
    End Sub

    ''' <summary>
    ''' Alt+E : exporte (copie) le fichier de la catégorie gPthFichCat vers le fichier choisi.
    ''' </summary>
    Public Sub CopieVers()
        Dim f As New SaveFileDialog
        f.Title = TabLangCur(201)
        f.Filter = "chp files (*.chp)|*.chp"
        f.FileName = Path.GetFileName(gPthFichCat)
        If f.ShowDialog() <> DialogResult.OK Then Exit Sub
        If f.FileName = gPthFichCat Then Exit Sub
        Try
            File.Copy(gPthFichCat, f.FileName, True)
        Catch ex As Exception
            MsgBox(TabLangCur(224) & " " & f.FileName)
        End Try
    End Sub

#End Region

#Region "Chaînes"

    ''' <summary>
    ''' La chaîne sans ses guillemets : "c:\a b\x.chp" entre guillemets donne c:\a b\x.chp.
    ''' </summary>
    Public Function EnlèveGuillemets(ByVal ch As String) As String
        Return Replace(ch, Chr(34), "")
    End Function

    ''' <summary>
    ''' "NOM Prénom-CLUB" donne "NOM P." : le premier mot (le nom) et l'initiale du mot suivant
    ''' (le prénom) ; ce qui suit le premier "-" (le club) est laissé. Un seul mot revient seul.
    ''' </summary>
    Public Function Renvoie_1Nom_1lettrePrénom(ByVal ch As String) As String
        Dim Nom As String = Trim(Split(ch & "", "-")(0))
        Dim Mots() As String = Split(Nom, " ")
        Dim Prénom As String = ""
        Dim i As Integer
        For i = 1 To UBound(Mots)
            If Mots(i) <> "" Then
                Prénom = Mots(i)
                Exit For
            End If
        Next
        If Prénom = "" Then Return Mots(0)
        Return Mots(0) & " " & UCase(Left(Prénom, 1)) & "."
    End Function

    ''' <summary>
    ''' La date AAAAMMJJHHMMSS de gTab(4) en date lisible (jour d'abord en France), comme PodiumPrj.
    ''' </summary>
    Public Function AAAAMMJJHHMMSSVersDateSys(ByVal dat As String) As Object
        Dim AN, MO, Jo, HH, MM, SS As String

        If InStr(dat, "/") Then
            AN = Mid(dat, 7, 4)
            MO = Mid(dat, 4, 2)
            Jo = Mid(dat, 1, 2)
            HH = Mid(dat, 12, 2)
            MM = Mid(dat, 15, 2)
            SS = Mid(dat, 18, 2)
        Else
            AN = Mid(dat, 1, 4)
            MO = Mid(dat, 5, 2)
            Jo = Mid(dat, 7, 2)
            HH = Mid(dat, 9, 2)
            MM = Mid(dat, 11, 2)
            SS = Mid(dat, 13, 2)
        End If

        Select Case System.Globalization.RegionInfo.CurrentRegion.Name
            Case "FR"
                AAAAMMJJHHMMSSVersDateSys = Jo & "/" & MO & "/" & AN & " " & HH & ":" & MM & ":" & SS
            Case Else
                AAAAMMJJHHMMSSVersDateSys = MO & "/" & Jo & "/" & AN & " " & HH & ":" & MM & ":" & SS
        End Select
    End Function

#End Region

#Region "Catégorie"

    ''' <summary>
    ''' Le nombre de concurrents de gTab : les lignes d'inscrits jusqu'à la première vide, moins les
    ''' places vides "- - - ..." ; de 10 à 73, ou de 10 à 137 pour un tableau de 128 (gTab(3) = "128").
    ''' </summary>
    Public Function intNb_De_Concurrents() As Integer
        Dim Fin As Integer = 73
        Dim NLignesVides As Integer = 0
        Dim i As Integer
        If Trim(gTab(3)) = "128" Then Fin = 137
        For i = 10 To Fin
            If Trim(gTab(i)) = "" Then Return i - 10 - NLignesVides
            If Trim(gTab(i)) = "- - - - - - - - - - - - - - - - -" Then NLignesVides += 1
        Next
        Return Fin - 9 - NLignesVides
    End Function

    ''' <summary>
    ''' Le nombre de combats d'un tableau de poules : la valeur de sa signature dans la table de
    ''' l'option en cours (option 2 avec tableau final des 1ers et 2èmes), sinon la somme des
    ''' combats de chaque poule (n(n-1)/2).
    ''' </summary>
    Public Function intNBdeCombatsAssociésACodeDeTabX(ByVal Code As String) As Integer
        Dim Tb(,) As String = If(TabDePoulesAvecTabFinalDes1ersEt2èmes, SingnaturesDeTabDePoulesOption2, SingnaturesDeTabDePoulesOption1)
        Dim i, n, Somme As Integer
        For i = 0 To UBound(Tb, 1)
            If Tb(i, 0) = Code And Code <> "" Then Return CInt(Tb(i, 1))
        Next
        For i = 1 To Len(Code)
            n = Val(Mid(Code, i, 1))
            Somme += n * (n - 1) \ 2
        Next
        Return Somme
    End Function

    ''' <summary>
    ''' Le libellé d'un tableau de poules : "2 poules de 4 + 2 poules de 3 ( total = 18 matches)".
    ''' </summary>
    Public Function LibelléOptionTabDePoules(ByVal Code As String, ByVal NbCombats As String) As String
        Dim Libellé As String = ""
        Dim Taille, Nb, i As Integer
        For Taille = 9 To 1 Step -1
            Nb = 0
            For i = 1 To Len(Code)
                If Mid(Code, i, 1) = CStr(Taille) Then Nb += 1
            Next
            If Nb > 0 Then
                If Libellé <> "" Then Libellé &= " +"
                Libellé &= " " & Nb & If(Nb > 1, TabLangCur(255), TabLangCur(259)) & " " & Taille
            End If
        Next
        If TabDePoulesAvecTabFinalDes1ersEt2èmes Then Libellé &= TabLangCur(257)
        Return Trim(Libellé) & " (" & TabLangCur(258) & " " & NbCombats & TabLangCur(254) & ")"
    End Function

#End Region

End Module
