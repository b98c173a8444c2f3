Imports System.Text 'Pour la lecture en UTF-8
Imports System.IO 'pour les fichiers
Imports Microsoft.VisualBasic

Module Moduletestparam
    Public NumVersion As String = "4.1.0"
    Public DateDePéremption As Date = #12/31/2100#
    ''' <summary>
    ''' Fixed size of 1903 lines, indices 0 to 1902, addressed through the position constants below.
    ''' MetFichDansgTab replaces the whole array with one sized to the file.
    ''' </summary>
    Public gTab(0 To 1902) As String 'MODA[28]
    Public gTabOrigine(0 To 1902) As String
    ''' <summary>
    ''' Row index equals the sum of the signature's digits. Each digit is a pool size and the code
    ''' has 2, 4, 8 or 16 digits. Row 7 is "43" (4+3=7), and row 43 is "3333333333322222" (11×3 +
    ''' 5×2 = 43). An empty row means no layout for that count.
    ''' </summary>
    Public SingnaturesDeTabDePoulesOption1(,) As String = {
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""},
        {"43", "11"}, {"44", "14"}, {"54", "18"}, {"55", "22"},
        {"3332", "13"}, {"3333", "15"}, {"4333", "18"}, {"4433", "21"}, {"4443", "24"},
        {"4444", "27"}, {"5444", "31"}, {"5544", "35"}, {"5554", "39"}, {"5555", "43"},
        {"6555", "48"},
        {"33333322", "27"}, {"33333332", "29"}, {"33333333", "31"}, {"43333333", "34"},
        {"44333333", "37"}, {"44433333", "40"}, {"44443333", "43"}, {"44444333", "46"},
        {"44444433", "49"}, {"44444443", "52"}, {"44444444", "55"}, {"54444444", "59"},
        {"55444444", "63"}, {"55544444", "67"}, {"55554444", "71"}, {"55555444", "75"},
        {"55555544", "79"}, {"55555554", "83"}, {"55555555", "87"}, {"65555555", "92"},
        {"66555555", "97"},
        {"3333333333322222", "53"}, {"3333333333332222", "55"}, {"3333333333333222", "57"},
        {"3333333333333322", "59"}, {"3333333333333332", "61"}, {"3333333333333333", "63"},
        {"4333333333333333", "66"}, {"4433333333333333", "69"}, {"4443333333333333", "72"},
        {"4444333333333333", "75"}, {"4444433333333333", "78"}, {"4444443333333333", "81"},
        {"4444444333333333", "84"}, {"4444444433333333", "87"}, {"4444444443333333", "90"},
        {"4444444444333333", "93"}, {"4444444444433333", "96"}, {"4444444444443333", "99"},
        {"4444444444444333", "102"}, {"4444444444444433", "105"}, {"4444444444444443", "108"},
        {"4444444444444444", "111"}
    }  'colonne 0=signature, 1=valeur
    ''' <summary>
    ''' Same indexing as option 1, e.g. row 12 is "66" (6+6) and row 20 is "33332222" (4×3 + 4×2).
    ''' Empty rows keep each signature at its digit-sum index.
    ''' </summary>
    Public SingnaturesDeTabDePoulesOption2(,) As String = {
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""},
        {"3322", "12"}, {"65", "27"}, {"66", "32"},
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""},
        {"33332222", "23"}, {"33333222", "24"},
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""},
        {"3222222222222222", "33"}, {"3322222222222222", "35"}, {"3332222222222222", "37"},
        {"3333222222222222", "39"}, {"3333322222222222", "41"}, {"3333332222222222", "43"},
        {"3333333222222222", "45"}, {"3333333322222222", "47"}, {"3333333332222222", "49"},
        {"3333333333222222", "51"},
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""},
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}
    }  'colonne 0=signature, 1=valeur
    Public DuoDécimalChoisi As Boolean
    Public FichChoisi As String 'FichChoisi=%Appli%\%CheminParam%\*.aaa'MODA[31]
    Public ListeChoisie(0 To 127) As String
    Public ImportRéussi As Boolean
    Public sRép As String
    Public gLangueCur As Integer
    Public gNomFichCat As String
    Public gPthFichCat As String
    Public Title As String
    Public CompetitionType As String
    Public TypTab As String
    Public NomCat As String
    Public gTab2(0 To 63, 0 To 2, 0 To 254) As Char
    Public nConcurrents As Integer

    Public TypTabR20 As Boolean 'Je ne garde que les ronde 20 pour <int
    Public TypTabR30 As Boolean 'Je ne garde que les ronde 30 pour <int
    Public TypTabR40 As Boolean 'Je ne garde que les ronde 40 pour <int
    Public TypTabR50 As Boolean 'Je ne garde que les ronde 50 pour <int
    Public TypTabR61 As Boolean 'Je ne garde que les ronde 61 pour <int
    Public TypTabR62 As Boolean 'Je ne garde que les ronde 62 pour <int
    Public TypTabR84 As Boolean 'Je ne garde que les ronde 84 pour <int
    Public TypTabR83 As Boolean 'Je ne garde que les ronde 83 pour <int
    Public TypTabR81 As Boolean 'Je ne garde que les ronde 81 pour <int
    Public TypTabR86 As Boolean 'Je ne garde que les ronde 86 pour <int
    Public TypTabR164 As Boolean 'Je ne garde que les ronde 164 pour <int
    Public TypTabR163 As Boolean 'Je ne garde que les ronde 163 pour <int
    Public TypTabR161 As Boolean 'Je ne garde que les ronde 161 pour <int
    Public TypTabR165 As Boolean 'Je ne garde que les ronde 165 pour <int
    Public TypTabR166 As Boolean 'Je ne garde que les ronde 166 pour <int
    Public TypTabR324 As Boolean 'Je ne garde que les ronde 324 pour <int
    Public TypTabR323 As Boolean 'Je ne garde que les ronde 323 pour <int
    Public TypTabR321 As Boolean 'Je ne garde que les ronde 321 pour <int
    Public TypTabR325 As Boolean 'Je ne garde que les ronde 325 pour <int
    Public TypTabR326 As Boolean 'Je ne garde que les ronde 326 pour <int
    Public TypTabR644 As Boolean 'Je ne garde que les ronde 644 pour <int
    Public TypTabR641 As Boolean 'Je ne garde que les ronde 641 pour <int
    Public TypTabR643 As Boolean 'Je ne garde que les ronde 643 pour <int
    Public TypTabR646 As Boolean 'Je ne garde que les ronde 646 pour <int
    Public TypTabR128 As Boolean 'Je ne garde que les ronde 128 pour <int
    Public TypTabDePoules As Boolean


    'POSITIONS DANS LE TABLEAU----------------------------------------------------------------------<MODA[9]
    Public Const Origin As Integer = 0 'REMARQUE: A NE PAS CONFONDRE AVEC INDEX QUI SOMMENT SUR LES PATTES
    Public Const HEADERdeb As Integer = 0 '0 à 9 => 10 lignes de "" à FFF
    Public Const HEADERfin As Integer = 9 '0 à 9 => 10 lignes de "" à FFF
    Public Const ENREGdeb As Integer = 10 '10 à 73 => 64 enregDePartie
    Public Const ENREGfin As Integer = 73 '10 à 73 => 64 enregDePartie
    ''' <summary>
    ''' The 128 constants form a separate layout. Records 10 to 137 reuse the span where the 64
    ''' layout keeps the draw (74 to 137), so a table follows only one set.
    ''' </summary>
    Public Const ENREG128deb As Integer = 10 '10 à 137 => 128 enregDePartie
    Public Const ENREG128fin As Integer = 137 '10 à 137 => 128 enregDePartie
    Public Const TIRAGE128deb As Integer = 138 '138 à 265 => 128 résultats du tirage au sort
    Public Const TIRAGE128fin As Integer = 265 '138 à 265 => 128 résultats du tirage au sort
    Public Const TIRAGEdeb As Integer = 74 '74 à 137 => 64 résultats du tirage au sort
    Public Const TIRAGEfin As Integer = 137 '74 à 137 => 64 résultats du tirage au sort
    ''' <summary>
    ''' TIRAGEcol (138 to 201) and TIRAGEbak (202 to 265) split the same span as TIRAGE128 into two
    ''' blocks of 64.
    ''' </summary>
    Public Const TIRAGEcoldeb As Integer = 138 '138 à 201 =>  enregDePartie (avec colonne)
    Public Const TIRAGEcolfin As Integer = 201 '138 à 201 =>  enregDePartie (avec colonne)
    Public Const TIRAGEbakdeb As Integer = 202 '202 à 265
    Public Const TIRAGEbakfin As Integer = 265 '202 à 265
    Public Const PANELdeb As Integer = 266 '266 à 800 => le panel lui même
    Public Const PANELfin As Integer = 800 '266 à 800 => le panel lui même
    Public Const PANEL128deb As Integer = 266 '266 à 314
    Public Const PANEL128fin As Integer = 314
    Public Const PANEL128Adeb As Integer = 315
    Public Const PANEL128Afin As Integer = 571
    Public Const PANEL128Bdeb As Integer = 572
    Public Const PANEL128Bfin As Integer = 828
    ''' <summary>
    ''' The pool sections from 266 to 694 all lie inside PANEL (266 to 800), so EffacePanel clears
    ''' them as well.
    ''' </summary>
    Public Const PANEL_TAB_DE_POULESdeb As Integer = 266 '266 à 403 => le panel lui même
    Public Const PANEL_TAB_DE_POULESfin As Integer = 403 '266 à 403 => le panel lui même
    Public Const PANEL_POULES_DE_TABdeb As Integer = 404 '404 à 421 => le panel lui même
    Public Const PANEL_POULES_DE_TABfin As Integer = 421 '404 à 421 => le panel lui même
    Public Const F_MATCHES_TAB_DE_POULESdeb As Integer = 422 '422 à 453
    Public Const F_MATCHES_TAB_DE_POULESfin As Integer = 453 '422 à 453
    Public Const F_MATCHES_POULES_DE_TABfdeb As Integer = 454 '454 à 694
    Public Const F_MATCHES_POULES_DE_TABffin As Integer = 694 '454 à 694
    Public Const RESULTSdeb As Integer = 801 '801 à 1600 => le tableau final (résultats)
    Public Const RESULTSfin As Integer = 1600 '801 à 1600 => le tableau final (résultats)
    Public Const MATCHESdeb As Integer = 1601 '1601 à 1901 => le récap des matchs
    ''' <summary>
    ''' Results for 128 start at 900, past the end of PANEL128B at 828.
    ''' </summary>
    Public Const RESULTS128deb As Integer = 900
    Public Const RESULTS128fin As Integer = 1424
    Public Const PODIUMINTdeb As Integer = 1500
    Public Const TABFINAL As Integer = 1860
    Public Const MATCHESfin As Integer = 1901 '1601 à 1901 => le récap des matchs
    Public Const gTabfin As Integer = 1902 '1902 pas utilisé
    '--------------------------------------------------------------------------------------<MODA[9]
    Public Function GetCommandLineArgs() As String()
        Dim stSeparateur As String
        Dim stParam As String
        Dim stTab() As String
        stSeparateur = " "
        ' Command() returns only the arguments, without the program name.
        stParam = Command()
        ' Splits on every single space, so double spaces give empty entries; a quoted path
        ' containing spaces stays one entry, without its quotes.
        Dim parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(New StringReader(stParam))
        parser.SetDelimiters(stSeparateur)
        parser.HasFieldsEnclosedInQuotes = True
        stTab = parser.ReadFields()
        parser.Close()
        If stTab Is Nothing Then stTab = stParam.Split(stSeparateur.ToCharArray)
        Return stTab
    End Function
    Function CherchFich(ByVal ficdir As String) As String 'recherche du fichier <int
        Dim openFileDialog1 As New OpenFileDialog 'MODA[30]
        Dim chtp As String 'MODA[30]
        openFileDialog1.InitialDirectory = ficdir 'MODA[30]
        openFileDialog1.Filter = "chp files (*.chp)|*.chp" 'MODA[30]
        openFileDialog1.FilterIndex = 2 'MODA[30]
        openFileDialog1.RestoreDirectory = True 'MODA[30]
        If openFileDialog1.ShowDialog() = DialogResult.OK Then 'MODA[30]
            chtp = openFileDialog1.FileName 'MODA[30]
            ' Stores the full chosen file path under OuvrirPath; CherchFichImp reads the same
            ' value.
            My.Computer.Registry.SetValue(MonRegistre, "OuvrirPath", chtp, Microsoft.Win32.RegistryValueKind.String)
            Return chtp 'MODA[30]
        End If 'MODA[30]
        ' Callers detect a dismissed dialog by comparing with "cancel".
        Return "cancel" 'MODA[30]
    End Function
    Function CherchFichImp() As String 'recherche du *DBF  ou *.XLS<int
        Dim openFileDialog1 As New OpenFileDialog 'MODA[30]
        Dim chtp As String 'MODA[30]
        Dim DefaultDir As String
        ' "NoFich" is returned when OuvrirPath has not been stored yet.
        DefaultDir = My.Computer.Registry.GetValue(MonRegistre, "OuvrirPath", "NoFich")
        If Trim(DefaultDir) = "" Or DefaultDir = "NoFich" Then
            openFileDialog1.InitialDirectory = "c:\"
        Else
            openFileDialog1.InitialDirectory = Path.GetDirectoryName(Path.GetFullPath(DefaultDir))
        End If
        openFileDialog1.Filter = "dbf files (*.dbf)|*.dbf|xls files (*.xls)|*.xls" 'MODA[30]
        openFileDialog1.FilterIndex = 2 'MODA[30]
        openFileDialog1.RestoreDirectory = True 'MODA[30]
        openFileDialog1.Title = TabLangCur(102)
        If openFileDialog1.ShowDialog() = DialogResult.OK Then 'MODA[30]
            chtp = openFileDialog1.FileName 'MODA[30]
            My.Computer.Registry.SetValue(MonRegistre, "OuvrirPath", chtp, Microsoft.Win32.RegistryValueKind.String)
            Return chtp 'MODA[30]
        End If 'MODA[30]
        Return "cancel" 'MODA[30]
    End Function
    Function ExtFich(ByVal Nm As String) As String 'MODA[38]
        Dim I As Integer
        ' Stops at the last dot of the name: "a.b.chp" gives "chp", "a." gives "" and a name
        ' without a dot gives "cancel".
        For I = Len(Nm) To 1 Step -1
            If Mid(Nm, I, 1) = "." Then
                Return Mid(Nm, I + 1, Len(Nm) - I)
            End If
            If Mid(Nm, I, 1) = "\" Then Exit For
        Next
        Return "cancel"
    End Function
    Public Sub MetFichDansgTab(ByVal nmF As String) 'récupère le fichier nmF dans le gTab <ddd
        On Error GoTo L0
        ' Every position constant assumes at least 1903 lines. ReadAllLines gives an array with
        ' exactly the file's line count.
        gTab = System.IO.File.ReadAllLines(nmF, System.Text.Encoding.UTF8)
        gTabOrigine = CType(gTab.Clone(), String())
        Exit Sub
L0:
        ' On failure gTab and gTabOrigine keep their previous contents. The message shows the
        ' description, the error number and the path.
        MsgBox(Err.Description & Err.Number & "fichier=" & nmF)
    End Sub
    Public Function MyDialogS(ByVal ch As String) As String
        Dim myDialog As New Form
        Dim OKButton As New Button
        Dim CancelButton As New Button
        Dim ht As Integer
        Dim tp1 As New Label

        OKButton.Text = "OK"
        myDialog.Text = "DortaTro"
        CancelButton.Text = TabLangCur(10)
        OKButton.Location = New Point(10, 10)
        CancelButton.Location = New Point(OKButton.Left, OKButton.Height + OKButton.Top + 10)
        OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        ht = CancelButton.Height + CancelButton.Top + 10
        tp1.Location = New Point(CancelButton.Left, CancelButton.Height + CancelButton.Top + 40)
        tp1.Width = myDialog.Width - 25
        tp1.Height = 80
        tp1.TextAlign = ContentAlignment.MiddleCenter
        tp1.Text = ch
        myDialog.HelpButton = True
        myDialog.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog     ' pas de redim
        myDialog.MaximizeBox = False 'pas de maxi
        myDialog.MinimizeBox = False 'Pas de Mini
        ' Enter triggers OK. Escape or the cancel button closes with Cancel.
        myDialog.AcceptButton = OKButton
        myDialog.CancelButton = CancelButton
        myDialog.StartPosition = FormStartPosition.CenterScreen
        myDialog.Controls.Add(OKButton)
        myDialog.Controls.Add(CancelButton)
        myDialog.Controls.Add(tp1)

        ' Any result other than OK, including closing the window, gives "cancel".
        Dim result As System.Windows.Forms.DialogResult = myDialog.ShowDialog()
        If result = System.Windows.Forms.DialogResult.OK Then
            myDialog.Dispose()
            Return "ok"
        End If
        myDialog.Dispose()
        Return "cancel"
    End Function
    Public Function MyDialogST(ByVal ch As String) As String
        Dim myDialog As New Form
        Dim OKButton As New Button
        Dim CancelButton As New Button
        Dim ht As Integer
        Dim tp1 As New Label
        Dim TextBox1 As New TextBox

        OKButton.Text = "OK"
        CancelButton.Text = TabLangCur(10)

        myDialog.Text = "DortaTro Info"
        TextBox1.Location = New Point(10, 150)
        TextBox1.Width = myDialog.Width - 25
        TextBox1.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

        OKButton.Location = New Point(10, 10)
        CancelButton.Location = New Point(OKButton.Left, OKButton.Height + OKButton.Top + 10)
        ht = CancelButton.Height + CancelButton.Top + 10
        tp1.Location = New Point(CancelButton.Left, 120)
        tp1.Width = myDialog.Width - 25
        tp1.Height = 30
        tp1.TextAlign = ContentAlignment.MiddleCenter
        tp1.ForeColor = Color.Navy
        tp1.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        tp1.Text = ch
        myDialog.HelpButton = True
        myDialog.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog     ' pas de redim
        myDialog.MaximizeBox = False 'pas de maxi
        myDialog.MinimizeBox = False 'Pas de Mini
        myDialog.AcceptButton = OKButton
        myDialog.CancelButton = CancelButton
        myDialog.StartPosition = FormStartPosition.CenterScreen
        OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        myDialog.Controls.Add(OKButton)
        myDialog.Controls.Add(CancelButton)
        myDialog.Controls.Add(tp1)
        myDialog.Controls.Add(TextBox1)
        ' The text is selected before showing so typing replaces it, and HideSelection False keeps
        ' the selection visible.
        TextBox1.HideSelection = False
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = Len(TextBox1.Text)
        TextBox1.Select()
        Dim result As System.Windows.Forms.DialogResult = myDialog.ShowDialog()
        If result = (System.Windows.Forms.DialogResult.OK And Trim(TextBox1.Text) <> "") Then
            myDialog.Dispose()
            Return TextBox1.Text
        End If
        myDialog.Dispose()
        Return "cancel"
    End Function
    Public Function MyDialogSTitle(ByVal ch As String) As String
        Dim myDialog As New Form
        Dim OKButton As New Button
        Dim CancelButton As New Button
        Dim ht As Integer
        Dim tp1 As New Label
        Dim TextBox1 As New TextBox

        OKButton.Text = "OK"
        CancelButton.Text = TabLangCur(10)

        myDialog.Text = "DortaTro Info"
        TextBox1.Location = New Point(10, 150)
        TextBox1.Width = myDialog.Width - 25
        TextBox1.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

        OKButton.Location = New Point(10, 10)
        CancelButton.Location = New Point(OKButton.Left, OKButton.Height + OKButton.Top + 10)
        ht = CancelButton.Height + CancelButton.Top + 10
        tp1.Location = New Point(CancelButton.Left, 120)
        tp1.Width = myDialog.Width - 25
        tp1.Height = 30
        tp1.TextAlign = ContentAlignment.MiddleCenter
        tp1.ForeColor = Color.Navy
        tp1.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        tp1.Text = ch
        myDialog.HelpButton = True
        myDialog.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog     ' pas de redim
        myDialog.MaximizeBox = False 'pas de maxi
        myDialog.MinimizeBox = False 'Pas de Mini
        myDialog.AcceptButton = OKButton
        myDialog.CancelButton = CancelButton
        myDialog.StartPosition = FormStartPosition.CenterScreen
        OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        myDialog.Controls.Add(OKButton)
        myDialog.Controls.Add(CancelButton)
        myDialog.Controls.Add(tp1)
        myDialog.Controls.Add(TextBox1)
        ' Prefilled with the current Title so the user can edit it rather than retype it.
        TextBox1.Text = Title
        TextBox1.HideSelection = False
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = Len(TextBox1.Text)
        TextBox1.Select()

        Dim result As System.Windows.Forms.DialogResult = myDialog.ShowDialog()
        If result = (System.Windows.Forms.DialogResult.OK And Trim(TextBox1.Text) <> "") Then
            myDialog.Dispose()
            Return TextBox1.Text
        End If
        myDialog.Dispose()
        Return "cancel"
    End Function
    Public Function MyDialogSTN(ByVal ch As String, ByVal cht As String) As String
        Dim myDialog As New Form
        Dim OKButton As New Button
        Dim CancelButton As New Button
        Dim ht As Integer
        Dim tp1 As New Label
        Dim TextBox1 As New TextBox

        OKButton.Text = "OK"
        CancelButton.Text = TabLangCur(10)

        myDialog.Text = "DortaTro Info"
        TextBox1.Location = New Point(10, 150)
        TextBox1.Width = myDialog.Width - 25
        TextBox1.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

        OKButton.Location = New Point(10, 10)
        CancelButton.Location = New Point(OKButton.Left, OKButton.Height + OKButton.Top + 10)
        ht = CancelButton.Height + CancelButton.Top + 10
        tp1.Location = New Point(CancelButton.Left, 120)
        tp1.Width = myDialog.Width - 25
        tp1.Height = 30
        tp1.TextAlign = ContentAlignment.MiddleCenter
        tp1.ForeColor = Color.Navy
        tp1.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        tp1.Text = ch
        myDialog.HelpButton = True
        myDialog.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog     ' pas de redim
        myDialog.MaximizeBox = False 'pas de maxi
        myDialog.MinimizeBox = False 'Pas de Mini
        myDialog.AcceptButton = OKButton
        myDialog.CancelButton = CancelButton
        myDialog.StartPosition = FormStartPosition.CenterScreen
        OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        myDialog.Controls.Add(OKButton)
        myDialog.Controls.Add(CancelButton)
        myDialog.Controls.Add(tp1)
        myDialog.Controls.Add(TextBox1)
        ' Prefilled with cht and fully selected so typing replaces it.
        TextBox1.Text = cht
        TextBox1.HideSelection = False
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = Len(TextBox1.Text)
        TextBox1.Select()

        Dim result As System.Windows.Forms.DialogResult = myDialog.ShowDialog()
        If result = (System.Windows.Forms.DialogResult.OK And Trim(TextBox1.Text) <> "") Then
            myDialog.Dispose()
            Return TextBox1.Text
        End If
        myDialog.Dispose()
        Return "cancel"
    End Function
    Public Sub SavegTabDnsFich() 'Sauvegarde le gtab actuel dans le fichier en cours gPthFichCat
        ' Nothing is written when the file does not exist; this routine never creates it.
        If File.Exists(gPthFichCat) Then
            ' Encoding.UTF8 writes a byte order mark, which ReadAllLines with UTF8 skips on
            ' reading. False overwrites the whole file.
            Dim sw As New StreamWriter(gPthFichCat, False, System.Text.Encoding.UTF8) 'ici UTF8 c'est juste pour dire que va écrire en UTF8
            ' The line count written follows the current size of gTab, not gTabfin.
            For I = 0 To UBound(gTab)
                If OuvertPourAjout Then
                    ' In add mode the longer of the original and current line is kept; on equal
                    ' length the current one is written.
                    If Len(gTabOrigine(I)) <= Len(gTab(I)) Then
                        sw.WriteLine(gTab(I))
                    Else
                        sw.WriteLine(gTabOrigine(I))
                    End If
                Else
                    sw.WriteLine(gTab(I))
                End If
            Next
            sw.Flush()
            sw.Close()
        Else
            ' An empty path returns silently; any other missing path shows a message.
            If gPthFichCat = "" Then Exit Sub
            MyDialogS(TabLangCur(64) & "'" & gPthFichCat & "'" & TabLangCur(72))
        End If
    End Sub
    Public Sub RemplitTab2() 'remplit le tableau avec un vrai jeu
        Dim carL, carC, carS As String
        carL = ""
        carC = ""
        carS = ""
        Dim rgL() As Char = {"i"c, "c"c, "e"c} 'chose drole ici les trois caractère de CETTE ligne a [64] sont identiques mais pas forcément a cause du cacul de vbpattes
        ' Each string is 255 characters, the same as the last dimension of gTab2.
        For J = 0 To 254
            ' carC gets 'i', carL 'c', carS 'e', so each triplet is the 'i' line, then the 'c'
            ' line, then the 'e' line.
            carC = carC & rgL(0)
            carL = carL & rgL(1)
            carS = carS & rgL(2)

        Next
        For I = 8 To 9 'Header réservé
            gTab(I) = "Header réservé"
        Next
        For I = 1601 To 1899 Step 3 'caracteres ligne
            gTab(I) = carC
            gTab(I + 1) = carL
            gTab(I + 2) = carS
        Next
    End Sub
    Public Function SansExt(ByVal ch As String) As String 'retournse la chaine sans le point et l'extension<int
        Dim P As Integer
        ' Cuts at the last dot, so "f.v2.chp" gives "f.v2". A name without a dot comes back
        ' unchanged.
        P = InStrRev(ch, ".")
        If P <> 0 Then
            Return Mid(ch, 1, P - 1)
        Else : Return ch
        End If
    End Function
    Public Function SansPath(ByVal chtp As String) As String 'retourne le nom sans le path <int
        Dim P As Integer
        ' Scans backwards for the last backslash: "C:\x\f.chp" gives "f.chp". With no backslash
        ' the loop ends with P = 0 and the whole string is returned.
        For P = Len(chtp) To 1 Step -1
            If Mid(chtp, P, 1) = "\" Then Exit For
        Next
        Return Mid(chtp, P + 1, Len(chtp) - P)
    End Function
    ''' <summary>
    ''' R86, R166, R326, R646 and R128 are not set here and keep their current values.
    ''' </summary>
    Public Sub ConfigTypTabDefault() 'remet la config par défaut des tableaux deuxième choix <int
        TypTabR20 = True
        TypTabR30 = True
        TypTabR40 = True
        TypTabR50 = True
        TypTabR61 = False
        TypTabR62 = True
        TypTabR84 = False
        TypTabR83 = True
        TypTabR81 = False
        TypTabR164 = False
        TypTabR163 = False
        TypTabR161 = True
        TypTabR165 = False
        TypTabR324 = False
        TypTabR323 = False
        TypTabR321 = True
        TypTabR325 = False
        TypTabR644 = False
        TypTabR641 = False
        TypTabR643 = False
    End Sub
    ''' <summary>
    ''' The same five flags (R86, R166, R326, R646, R128) are left as they are here too.
    ''' </summary>
    Public Sub EraseTypTabDefault() 'efface tous les tableaux deuxième choix <int
        TypTabR20 = False
        TypTabR30 = False
        TypTabR40 = False
        TypTabR50 = False
        TypTabR61 = False
        TypTabR62 = False
        TypTabR84 = False
        TypTabR83 = False
        TypTabR81 = False
        TypTabR164 = False
        TypTabR163 = False
        TypTabR161 = False
        TypTabR165 = False
        TypTabR324 = False
        TypTabR323 = False
        TypTabR321 = False
        TypTabR325 = False
        TypTabR644 = False
        TypTabR641 = False
        TypTabR643 = False

    End Sub
    Public Sub EffacePanel() 'efface le panel <int
        ' Clears 266 up to PANELfin (800), covering the 64 panel and the pool sections inside it.
        For I = 266 To PANELfin
            gTab(I) = ""
        Next
    End Sub
    Public Function CodeOK(ByVal Code As String) As Boolean 'si code ok
        ' Blank codes are rejected here because the empty padding rows would otherwise match ""
        ' and report success.
        If Trim(Code) = "" Then Return False
        ' 0 to 64 covers all 65 rows of option 1 (digit sums 0 to 64).
        For I = 0 To 64
            If SingnaturesDeTabDePoulesOption1(I, 0) = Code Then Return True
        Next
        For I = 0 To 64
            If SingnaturesDeTabDePoulesOption2(I, 0) = Code Then Return True
        Next
        Return False
    End Function

End Module
