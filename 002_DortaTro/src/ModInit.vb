Imports System.Text

''' <summary>
''' DortaTro's shared state and small helpers. The members that Terminal also uses are in
''' 005_Terminal/src/ModInit.vb (linked into this build); this part holds the rest.
''' </summary>
Partial Module ModInit
    ' Indices of the texts in TabLangFra/TabLangEng that the language screen shows.
    Public Enum eLang As Byte
        Fr = 1
        En = 2
    End Enum
    Public Enum eLibelLang
        AnnonceDortaTro = 0
        Copyright = 190
        NomUtilisateur = 209
        Autre = 232
        AutreLangue = 233
        version = 234
        Français = 235
        Anglais = 236
    End Enum

    ' Network and safe copy (SavegTabDnsFich / SauveDansSafe).
    Public OuvertEnRéseau As Boolean = False
    Public ServerDéfaillant As Boolean = False
    Public RemoteActif As Boolean = False
    Public ApplicationDirEtFile As String = ""

    ' Language file in use (ChangeLangue) and the region used to format dates.
    Public strFichActuel As String = ""
    Public NomCult As Object = System.Globalization.RegionInfo.CurrentRegion.Name

    ' Answers of the dialogs.
    Public RetourAnnulé As Boolean = False
    Public boolRetourAnnulé As Boolean = False
    Public boolImportGrade As Boolean = False
    Public intChoixImport As Integer = 0

    ' The draw: tabTri64(1..n) holds the draw as FormTri8/FormTriTabPoules2 show it, TabDesTS the
    ' seeded entries (shown yellow), strTypeDeTri the kind of draw made.
    Public tabTri64(128) As String
    Public TabDesTS() As String
    Public strTypeDeTri As String = ""

    ' Judo options (FormOptionsJUDO).
    Public AfficheVainqAuto As Boolean = False
    Public ModeAwasete2018 As Boolean = True

    ' The bout being called and its result.
    Public NumMatch, NumMatch2, NumMatch3 As String
    Public NomDuPerdant As String
    Public SePrépareBlanc3, SePrépareRouge3 As String
    Public NumDuTapis As String = "1"
    Public TabAppels(9) As String
    Public MatchAnnulé As Boolean = False
    Public TabTemp(,) As String
    Public Tab32RIresults(58, 3) As String

    ' Texts of the RGC report header and footer (FormReqRGC).
    Public RGCText1, RGCText2, RGCText3, RGCText4 As String

    ''' <summary>
    ''' Round-trips the text through code page 1252. Any character that page cannot hold comes
    ''' back as "?".
    ''' </summary>
    Public Function strToEncodingWindows1252(ByVal ch As String) As String
        Dim enc As Encoding = Encoding.GetEncoding("windows-1252", New EncoderReplacementFallback("?"), New DecoderReplacementFallback("?"))
        Return enc.GetString(enc.GetBytes(ch))
    End Function

    Public Function DateSysVersAAAAMMJJHHMMSS(ByVal dat As String) As Object
        DateSysVersAAAAMMJJHHMMSS = Format(CDate(dat), "yyyyMMddHHmmss")
    End Function

    ''' <summary>
    ''' Lets the user pick a language file (.CHL) and loads it into tab. Returns True only when a
    ''' file was read; strFichActuel then names it.
    ''' </summary>
    Public Function ChangeLangue(ByRef tab() As String) As Boolean
        TabLangCurSave = TabLangCur
        Dim dlg As New OpenFileDialog
        dlg.InitialDirectory = My.Computer.Registry.GetValue(MonRegistre, "PathDesLangues", System.Environment.CurrentDirectory)
        dlg.Filter = "Lang Files(*.CHL)|*.CHL|All files (*.*)|*.*"
        dlg.FilterIndex = 1
        dlg.RestoreDirectory = True
        If dlg.ShowDialog() <> DialogResult.OK Then Return False
        Return ChargeFichierLangue(dlg.FileName, tab)
    End Function

    ''' <summary>
    ''' Loads the language file named like the culture (or the name) given, from the folder of the
    ''' languages, into TabLangCur. False when there is no such file.
    ''' </summary>
    Public Function ChargiFichierLangNomCultureDonnéEnParam(ByVal NomCulture As String) As Boolean
        Dim Dossier As String = My.Computer.Registry.GetValue(MonRegistre, "PathDesLangues", System.Environment.CurrentDirectory)
        If Trim(NomCulture) = "" Or Dossier Is Nothing Then Return False
        Dim Fich As String = System.IO.Path.Combine(Dossier, NomCulture & ".chl")
        If Not System.IO.File.Exists(Fich) Then Return False
        Return ChargeFichierLangue(Fich, TabLangCur)
    End Function

    ' Reads a language file (one text a line, optionally numbered "n = text") into tab.
    Private Function ChargeFichierLangue(ByVal Fich As String, ByRef tab() As String) As Boolean
        Try
            Dim Lignes() As String = System.IO.File.ReadAllLines(Fich, Encoding.UTF8)
            If Lignes.Length > 0 AndAlso Mid(Lignes(0), 1, 4) = "0 = " Then
                For i = 0 To UBound(Lignes)
                    Lignes(i) = Mid(Lignes(i), InStr(Lignes(i), "=") + 2)
                Next
            End If
            ' A shorter file keeps the built-in texts after its last line.
            If Lignes.Length < TabLangFra.Length Then
                Dim Complet(UBound(TabLangFra)) As String
                Array.Copy(If(gLangueCur = 1, TabLangFra, TabLangEng), Complet, Complet.Length)
                Array.Copy(Lignes, Complet, Lignes.Length)
                Lignes = Complet
            End If
            tab = Lignes
            strFichActuel = Fich
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The PictureBox of the form whose name ends in the number id (PictureBox3 for 3).
    ''' </summary>
    Public Function RenvoieCtrlPICT(ByVal id As Integer, ByVal Frm As Form) As PictureBox
        For Each Ctrl As Control In Frm.Controls
            If TypeOf Ctrl Is PictureBox AndAlso ExtrNb(Ctrl.Name) = id Then Return Ctrl
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The Label of the form whose name ends in the number id (LabelP2 for 2).
    ''' </summary>
    Public Function RenvoieCtrlLAB(ByVal id As Integer, ByVal Frm As Form) As Label
        For Each Ctrl As Control In Frm.Controls
            If TypeOf Ctrl Is Label AndAlso ExtrNb(Ctrl.Name) = id Then Return Ctrl
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The Label named Nom on the form (searched in its panels too), or Nothing.
    ''' </summary>
    Public Function RenvoieCtrlLabName(ByVal Nom As String, ByVal Frm As Object) As Label
        Dim Trouvés() As Control = CType(Frm, Control).Controls.Find(Nom, True)
        For Each Ctrl As Control In Trouvés
            If TypeOf Ctrl Is Label Then Return Ctrl
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' True when ch is one of the entries of tab (a tab that is Nothing holds nothing).
    ''' </summary>
    Public Function bool_Str_Est_Dans_Tab(ByVal tab() As String, ByVal ch As String) As Boolean
        If tab Is Nothing Or Trim(ch) = "" Then Return False
        For Each s As String In tab
            If s = ch Then Return True
        Next
        Return False
    End Function
End Module
