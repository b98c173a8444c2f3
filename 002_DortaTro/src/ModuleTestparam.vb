' Holds the program's shared state and the helpers around it. A competition file is loaded into
' gTab as one string per line, and the constants below name fixed index ranges inside that array.
' MetFichDansgTab fills gTab and keeps gTabOrigine as the as-loaded copy, so it has to run before
' SavegTabDnsFich, which compares the two when the file was opened over the network. A save falls
' back to a copy on the desktop when the server is flagged as failing, the file is missing, or it
' cannot be opened. The remaining routines are file-pick and text-input dialogs that return
' "cancel" on abandon, path-string helpers, table-type flag presets and a lookup of pool codes.
Imports Microsoft.Win32

Module Moduletestparam
    Public NumVersion As String = "4.4.5.5"
    Public DateDePéremption As New Date(2100, 12, 31)
    ''' <summary>
    ''' Each row pairs a digit string in column 0 with a number in column 1. Rows of two empty
    ''' strings pad the table, which is why CodeOK rejects a blank code before searching here and in
    ''' the Option2 table below.
    ''' </summary>
    Public SingnaturesDeTabDePoulesOption1(,) As String = {
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""},
        {"43", "11"}, {"44", "14"}, {"54", "18"}, {"55", "22"},
        {"3332", "13"}, {"3333", "15"}, {"4333", "18"}, {"4433", "21"}, {"4443", "24"}, {"4444", "27"},
        {"5444", "31"}, {"5544", "35"}, {"5554", "39"}, {"5555", "43"}, {"6555", "48"},
        {"33333322", "27"}, {"33333332", "29"}, {"33333333", "31"}, {"43333333", "34"}, {"44333333", "37"},
        {"44433333", "40"}, {"44443333", "43"}, {"44444333", "46"}, {"44444433", "49"}, {"44444443", "52"},
        {"44444444", "55"}, {"54444444", "59"}, {"55444444", "63"}, {"55544444", "67"}, {"55554444", "71"},
        {"55555444", "75"}, {"55555544", "79"}, {"55555554", "83"}, {"55555555", "87"}, {"65555555", "92"},
        {"66555555", "97"},
        {"3333333333322222", "53"}, {"3333333333332222", "55"}, {"3333333333333222", "57"},
        {"3333333333333322", "59"}, {"3333333333333332", "61"}, {"3333333333333333", "63"},
        {"4333333333333333", "66"}, {"4433333333333333", "69"}, {"4443333333333333", "72"},
        {"4444333333333333", "75"}, {"4444433333333333", "78"}, {"4444443333333333", "81"},
        {"4444444333333333", "84"}, {"4444444433333333", "87"}, {"4444444443333333", "90"},
        {"4444444444333333", "93"}, {"4444444444433333", "96"}, {"4444444444443333", "99"},
        {"4444444444444333", "102"}, {"4444444444444433", "105"}, {"4444444444444443", "108"},
        {"4444444444444444", "111"}}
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
        {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}, {"", ""}}
    ''' <summary>
    ''' The row index is a pool size from 2 to 6. In row n, column k (1 to n) holds the other n-1
    ''' numbers from 1 to n in some order. For example, row 4 column 2 is "143", which leaves out 2.
    ''' Rows 0 and 1 and column 0 are empty.
    ''' </summary>
    Public TbSuiteDeRencontresParTailleDePoule(,) As String = {
        {"", "", "", "", "", "", ""},
        {"", "", "", "", "", "", ""},
        {"", "2", "1", "", "", "", ""},
        {"", "23", "13", "12", "", "", ""},
        {"", "234", "143", "412", "321", "", ""},
        {"", "2534", "1354", "4215", "3512", "1423", ""},
        {"", "23654", "14365", "41625", "32516", "64123", "53124"}}
    Public DuoDécimalChoisi As Boolean, FichChoisi As String, ListeChoisie(127) As String, ListeChoisieIMPORT() As String
    Public ImportRéussi As Boolean, sRép As String, gLangueCur As Integer, gNomFichCat As String, gPthFichCat As String
    Public Title, CompetitionType, TypTab, NomCat As String, gTab2(63, 2, 254) As Char, nConcurrents As Integer
    Public TypTabR20, TypTabR30, TypTabR40, TypTabR50, TypTabR61, TypTabR62 As Boolean, TypTabR84, TypTabR83, TypTabR81, TypTabR85, TypTabR86 As Boolean
    Public TypTabR164, TypTabR163, TypTabR161, TypTabR165, TypTabR166, TypTabR324, TypTabR323, TypTabR321, TypTabR325, TypTabR326 As Boolean
    Public TypTabR644, TypTabR641, TypTabR643, TypTabR646, TypTabR128, TypTabDePoules As Boolean
    ''' <summary>
    ''' gTab holds the whole file, one element per line, and its indices are given by the constants
    ''' below. gTabOrigine holds the lines exactly as read, before any padding.
    ''' </summary>
    Public gTab(1902) As String, gTabOrigine(1902) As String
    ''' <summary>
    ''' All ranges are inclusive. Several of them reuse the same indices: ENREG128 (10–137) spans
    ''' both ENREG (10–73) and TIRAGE (74–137), and the PANEL variants all start at 266.
    ''' </summary>
    Public Const Origin = 0, HEADERdeb = 0, HEADERfin = 9, ENREGdeb = 10, ENREGfin = 73, ENREG128deb = 10, ENREG128fin = 137, TIRAGE128deb = 138, TIRAGE128fin = 265, TIRAGEdeb = 74, TIRAGEfin = 137, TIRAGEcoldeb = 138, TIRAGEcolfin = 201, TIRAGEbakdeb = 202, _
        TIRAGEbakfin = 265, PANELdeb = 266, PANELfin = 800, PANEL128deb = 266, PANEL128fin = 314, PANEL128Adeb = 315, PANEL128Afin = 571, PANEL128Bdeb = 572, PANEL128Bfin = 828, PANEL_TAB_DE_POULESdeb = 266, PANEL_TAB_DE_POULESfin = 403, _
        PANEL_POULES_DE_TABdeb = 404, PANEL_POULES_DE_TABfin = 421, F_MATCHES_TAB_DE_POULESdeb = 422, F_MATCHES_TAB_DE_POULESfin = 453, F_MATCHES_POULES_DE_TABfdeb = 454, F_MATCHES_POULES_DE_TABfin = 694, _
        TABFINAL = 1860, RESULTSdeb = 801, RESULTSfin = 1600, MATCHESdeb = 1601, RESULTS128deb = 900, RESULTS128fin = 1424, PODIUMINTdeb = 1500, MATCHESfin = 1901, gTabfin = 1902


    Sub main()
        ' Runs the main form modally and releases it when it closes, which ends the program.
        Dim Frm As New Form1 : Frm.ShowDialog() : Frm.Dispose()

    End Sub
    Public Function GetCommandLineArgs() As String()
        Dim Parametres As String
        ' Arguments are taken as the system parses them, so a quoted path containing spaces stays
        ' whole; with no argument the split below gives one empty element.
        Parametres = Command()
        Dim StrSplit As String = " "
        Dim Args() As String = Environment.GetCommandLineArgs()
        ' Element 0 is the executable path, so any user argument makes the upper bound at least 1.
        ' For example, launching with one quoted path gives {exe, path}, and the copy returns just
        ' {path}.
        If UBound(Args) > 0 Then
            Dim Rés(UBound(Args) - 1) As String
            Array.Copy(Args, 1, Rés, 0, Rés.Length)
            Return Rés
        End If
        Return Parametres.Split(StrSplit.ToCharArray)
    End Function


    ''' <summary>
    ''' Returns the chosen .chp path, or the string "cancel" when the dialog is dismissed, so
    ''' callers must test for that sentinel.
    ''' </summary>
    Public Function CherchFich(ficdir As String) As String
        Dim krt As New OpenFileDialog()
        krt.InitialDirectory = ficdir
        krt.Filter = "chp files (*.chp)|*.chp"
        krt.FilterIndex = 2
        krt.RestoreDirectory = True
        If krt.ShowDialog() = DialogResult.OK Then
            CherchFich = krt.FileName
            ' Remembers the chosen file under "OuvrirPath" in the MonRegistre key for later
            ' sessions.
            My.Computer.Registry.SetValue(MonRegistre, "OuvrirPath", CherchFich, RegistryValueKind.String)
            Exit Function
        End If
        CherchFich = "cancel"
    End Function
    Public Function CherchFichImp() As String
        Dim krt As New OpenFileDialog
        Dim CheminFich As String
        ' If the key is absent, GetValue returns Nothing, and VB's = treats Nothing as equal to
        ' "", so the desktop is used in that case too.
        CheminFich = My.Computer.Registry.GetValue(MonRegistre, "DerFichierExcel", "")
        If Not CheminFich = "" Then
            krt.InitialDirectory = System.IO.Path.GetDirectoryName(CheminFich)
        Else
            krt.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        End If
        krt.Filter = "dbf files (*.dbf)|*.dbf|xls files (*.xls)|*.xls|xlsx files (*.xlsx)|*.xlsx"
        ' Filter indices count from 1, so 3 preselects the xlsx entry.
        krt.FilterIndex = 3
        krt.RestoreDirectory = True
        krt.Title = TabLangCur(102)
        If krt.ShowDialog() = DialogResult.OK Then
            CherchFichImp = krt.FileName
            ' Stores the path twice: as the general last-opened path and as the import folder that
            ' the next call starts in.
            My.Computer.Registry.SetValue(MonRegistre, "OuvrirPath", CherchFichImp, RegistryValueKind.String)
            My.Computer.Registry.SetValue(MonRegistre, "DerFichierExcel", CherchFichImp, RegistryValueKind.String)
            Exit Function
        End If
        CherchFichImp = "cancel"

    End Function
    ''' <summary>
    ''' Returns the text after the last dot of the name: "a.b.chp" gives "chp". A name without
    ''' a dot gives "cancel".
    ''' </summary>
    Public Function ExtFich(Nm As String) As String
        For Pos As Int32 = Len(Nm) To 1 Step -1
            If Mid$(Nm, Pos, 1) = "." Then Return Mid$(Nm, Pos + 1, Len(Nm) - Pos)
            ' Scanning stops at the path separator so that a dot in a folder name is not taken:
            ' "C:\a.b\file" gives "cancel", while "file." gives "".
            If Mid$(Nm, Pos, 1) = "\" Then Exit For
        Next
        Return "cancel"
    End Function
    Public Sub MetFichDansgTab(nmF As String)
        'lit le contenu du Fich et le met dans gTab
        On Error GoTo L0
        ' If reading fails, the assignment does not happen, so the previous gTab and gTabOrigine
        ' stay as they were and only the message below is shown.
        gTab = System.IO.File.ReadAllLines(nmF, System.Text.Encoding.UTF8)
        'copie de la ligne d'origine
        gTabOrigine = CType(gTab.Clone(), String())
        ' A short file is padded with Nothing elements up to index 1902, so every named index can
        ' be used. A longer file keeps its extra lines.
        If UBound(gTab) < gTabfin Then ReDim Preserve gTab(1902)
        ' Trim of a padded Nothing element gives "", so a file that stops before index 1901 sets
        ' the flag to False.
        Dim TypeTab = Trim(gTab(MATCHESfin))
        If TypeTab = "2" Then
            TabDePoulesAvecTabFinalDes1ersEt2èmes = True
        Else
            TabDePoulesAvecTabFinalDes1ersEt2èmes = False
        End If
        Exit Sub
L0:
        ' Shows the error text, the error number and the file name run together, then returns.
        MsgBox(Err.Description & Err.Number & "fichier=" & nmF)
    End Sub
    Public Function MyDialogS(ch As String) As String
        Select Case MsgBox(ch, MsgBoxStyle.OkCancel, "Info")
            ' MsgBox returns MsgBoxResult, and its Ok value is 1, the same as DialogResult.OK, so
            ' the comparison works on the numeric value.
            Case DialogResult.OK : Return "ok"
            Case Else : Return "cancel"
        End Select
    End Function

    ''' <summary>
    ''' Asks for a line of text with an empty box. It returns the text as typed, untrimmed, or
    ''' "cancel" when the dialog is cancelled or the text is blank.
    ''' </summary>
    Public Function MyDialogST(ch As String) As String
        Dim Mform As New Form, OKBt As New Button, CancelBt As New Button
        Dim mLb As New Label, YP As Integer, mtBox As New TextBox
        OKBt.Text = "OK"
        CancelBt.Text = TabLangCur(10)
        Mform.Text = "DortaTro Info"
        mtBox.Location = New Point(10, 150)
        ' The form still has its default size at this point, so the label and the box are sized
        ' from that default width.
        mtBox.Width = Mform.Width - 25
        mtBox.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        OKBt.Location = New Point(10, 10)
        CancelBt.Location = New Point(OKBt.Left, OKBt.Height + OKBt.Top + 10)
        YP = CancelBt.Height + CancelBt.Top + 10
        mLb.Location = New Point(CancelBt.Left, 120)
        mLb.Width = Mform.Width - 25
        mLb.Height = 30
        mLb.TextAlign = ContentAlignment.MiddleCenter
        mLb.ForeColor = Color.Navy
        mLb.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        mLb.Text = ch
        Mform.HelpButton = True
        Mform.FormBorderStyle = FormBorderStyle.FixedDialog
        Mform.MaximizeBox = False
        Mform.MinimizeBox = False
        Mform.AcceptButton = OKBt
        Mform.CancelButton = CancelBt
        Mform.StartPosition = FormStartPosition.CenterScreen
        OKBt.DialogResult = Windows.Forms.DialogResult.OK
        Mform.Controls.Add(OKBt)
        Mform.Controls.Add(CancelBt)
        Mform.Controls.Add(mLb)
        Mform.Controls.Add(mtBox)
        ' Selecting the whole text and focusing the box means typing replaces any preset text at
        ' once. In this variant the box starts empty.
        mtBox.HideSelection = False
        mtBox.SelectionStart = 0
        mtBox.SelectionLength = Len(mtBox.Text)
        mtBox.Select()

        Select Case Mform.ShowDialog()
            ' The case value is the bitwise And of OK (1) with a Boolean. Non-blank text gives 1
            ' And -1 = 1, which matches OK. Blank text gives 0, which differs from OK, so it falls
            ' to the Else branch.
            Case DialogResult.OK And Not Trim(mtBox.Text) = ""
                Mform.Dispose() : Return mtBox.Text
            Case Else : Mform.Dispose() : Return "cancel"
        End Select
    End Function
    ''' <summary>
    ''' Same dialog as MyDialogST, but the box is preset with the global Title and fully selected.
    ''' </summary>
    Public Function MyDialogSTitle(ch As String) As String
        Dim Mform As New Form, OKBt As New Button, CancelBt As New Button
        Dim mLb As New Label, YP As Integer, mtBox As New TextBox

        OKBt.Text = "OK"
        CancelBt.Text = TabLangCur(10)
        Mform.Text = "DortaTro Info"
        mtBox.Location = New Point(10, 150)
        mtBox.Width = Mform.Width - 25
        mtBox.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        OKBt.Location = New Point(10, 10)
        CancelBt.Location = New Point(OKBt.Left, OKBt.Height + OKBt.Top + 10)
        YP = CancelBt.Height + CancelBt.Top + 10
        mLb.Location = New Point(CancelBt.Left, 120)
        mLb.Width = Mform.Width - 25
        mLb.Height = 30
        mLb.TextAlign = ContentAlignment.MiddleCenter
        mLb.ForeColor = Color.Navy
        mLb.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        mLb.Text = ch

        Mform.HelpButton = True
        Mform.FormBorderStyle = FormBorderStyle.FixedDialog
        Mform.MaximizeBox = False
        Mform.MinimizeBox = False
        Mform.AcceptButton = OKBt
        Mform.CancelButton = CancelBt
        Mform.StartPosition = FormStartPosition.CenterScreen
        OKBt.DialogResult = Windows.Forms.DialogResult.OK
        Mform.Controls.Add(OKBt)
        Mform.Controls.Add(CancelBt)
        Mform.Controls.Add(mLb)
        Mform.Controls.Add(mtBox)
        mtBox.Text = Title
        mtBox.HideSelection = False
        mtBox.SelectionStart = 0
        mtBox.SelectionLength = Len(mtBox.Text)
        mtBox.Select()

        Select Case Mform.ShowDialog()
            Case DialogResult.OK And Not Trim(mtBox.Text) = ""
                Mform.Dispose() : Return mtBox.Text
            Case Else : Mform.Dispose() : Return "cancel"
        End Select
    End Function
    ''' <summary>
    ''' Same dialog again, with the box preset to cht.
    ''' </summary>
    Public Function MyDialogSTN(ch As String, cht As String) As String
        Dim Mform As New Form, OKBt As New Button, CancelBt As New Button
        Dim mLb As New Label, YP As Integer, mtBox As New TextBox

        OKBt.Text = "OK"
        CancelBt.Text = TabLangCur(10)
        Mform.Text = "DortaTro Info"
        mtBox.Location = New Point(10, 150)
        mtBox.Width = Mform.Width - 25
        mtBox.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        OKBt.Location = New Point(10, 10)
        CancelBt.Location = New Point(OKBt.Left, OKBt.Height + OKBt.Top + 10)
        YP = CancelBt.Height + CancelBt.Top + 10
        mLb.Location = New Point(CancelBt.Left, 120)
        mLb.Width = Mform.Width - 25
        mLb.Height = 30
        mLb.TextAlign = ContentAlignment.MiddleCenter
        mLb.ForeColor = Color.Navy
        mLb.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        mLb.Text = ch

        Mform.HelpButton = True
        Mform.FormBorderStyle = FormBorderStyle.FixedDialog
        Mform.MaximizeBox = False
        Mform.MinimizeBox = False
        Mform.AcceptButton = OKBt
        Mform.CancelButton = CancelBt
        Mform.StartPosition = FormStartPosition.CenterScreen
        OKBt.DialogResult = Windows.Forms.DialogResult.OK
        Mform.Controls.Add(OKBt)
        Mform.Controls.Add(CancelBt)
        Mform.Controls.Add(mLb)
        Mform.Controls.Add(mtBox)
        mtBox.Text = cht
        mtBox.HideSelection = False
        mtBox.SelectionStart = 0
        mtBox.SelectionLength = Len(mtBox.Text)
        mtBox.Select()

        Select Case Mform.ShowDialog()
            Case DialogResult.OK And Not Trim(mtBox.Text) = ""
                Mform.Dispose() : Return mtBox.Text
            Case Else : Mform.Dispose() : Return "cancel"
        End Select
    End Function
    ''' <summary>
    ''' Overwrites gPthFichCat in UTF-8 with every gTab line, and a Nothing line is written as an
    ''' empty line. A network server flagged as failing, a missing file or a writer that cannot be
    ''' created sends the data to SauveDansSafe instead.
    ''' </summary>
    Public Sub SavegTabDnsFich()
        If OuvertEnRéseau And ServerDéfaillant Then
            SauveDansSafe()
        ElseIf System.IO.File.Exists(gPthFichCat) Then
            Dim fich As System.IO.StreamWriter
            Try
                fich = New System.IO.StreamWriter(gPthFichCat, False, System.Text.Encoding.UTF8)
            Catch ex As Exception
                SauveDansSafe() : Exit Sub
            End Try
            Try
            For i = 0 To UBound(gTab)
                If OuvertEnRéseau Then
                    ' When the file was opened over the network, a line is never shortened: if the
                    ' as-loaded line is longer, it is written back. For example, loaded "abcdef"
                    ' and current "abc" writes "abcdef", while current "abcdefg" writes itself.
                    ' Indices past the loaded file's end are written from gTab.
                    If i > UBound(gTabOrigine) OrElse Not Len(gTabOrigine(i)) > Len(gTab(i)) Then
                        fich.WriteLine(gTab(i))
                    Else
                        fich.WriteLine(gTabOrigine(i))
                    End If
                Else
                    fich.WriteLine(gTab(i))
                End If

            Next
            fich.Flush()
            Finally
                ' The writer is closed even when a write throws. That exception is not caught here
                ' and reaches the caller.
                fich.Close()
            End Try
        Else
            SauveDansSafe()
        End If

    End Sub
    Public Sub SauveDansSafe()
        ' This reassigns the global path to a folder. From then on, the File.Exists test in
        ' SavegTabDnsFich is false, so later saves also go to this desktop copy, and each one
        ' replaces the previous copy.
        gPthFichCat = My.Computer.FileSystem.SpecialDirectories.Desktop & "\DortatroSafe"
        System.IO.Directory.CreateDirectory(gPthFichCat)
        ApplicationDirEtFile = gPthFichCat & "\" & NomCat & ".chp"
        System.IO.File.WriteAllLines(ApplicationDirEtFile, gTab, System.Text.Encoding.UTF8)
        MsgBox("Le serveur est défaillant." & vbNewLine & _
               "Le fichier à jour se trouve maintenant sur le bureau " & vbNewLine & _
               "dans le dossier DortaTroSafe." & vbNewLine & _
               "Vous pouvez continuer sans tenir compte de ce rappel.")
    End Sub
    Public Sub RemplitTab2()
        Dim gr1, gr2, gr3 As String, Tete() As Char = {"i", "c", "e"}
        gr3 = "" : gr1 = "" : gr2 = ""
        For n = 0 To 254
            gr3 = gr3 + Tete(0)
            gr1 = gr1 + Tete(1)
            gr2 = gr2 + Tete(2)
        Next
        For Idx = 8 To 9
            gTab(Idx) = "Header réservé"
        Next
        ' Starts at 1601 and steps by 3 while the start is at most 1899, so the last triple starts
        ' at 1898. That gives 100 triples covering 1601–1900, and 1901 and 1902 are left
        ' untouched. Within each triple, the three strings of 255 repeated characters go in the
        ' order i, c, e.
        For Idx = MATCHESdeb To 1899 Step 3
            gTab(Idx) = gr3
            gTab(Idx + 1) = gr1
            gTab(Idx + 2) = gr2
        Next
    End Sub
    Public Function SansExt(ch As String) As String
        Dim psn As Integer
        ' Cuts at the last dot: "cat.v2.chp" gives "cat.v2".
        psn = InStrRev(ch, ".")
        ' The integer position is used as a condition, so 0 (no dot) returns ch unchanged.
        If psn Then Return (Mid$(ch, 1, psn - 1)) Else Return ch
    End Function
    Public Function SansPath(chtp As String) As String
        Dim Pos As Integer
        ' With no backslash, the loop ends with Pos = 0, so the whole string is returned.
        ' "C:\d\cat.chp" gives "cat.chp".
        For Pos = Len(chtp) To 1 Step -1
            If Mid$(chtp, Pos, 1) = "\" Then Exit For
        Next Pos
        Return Mid$(chtp, Pos + 1, Len(chtp) - Pos)
    End Function
    ''' <summary>
    ''' Turns on the default set of nine table types and turns off the rest. TypTabR85 and
    ''' TypTabDePoules are set neither here nor in EraseTypTabDefault.
    ''' </summary>
    Public Sub ConfigTypTabDefault()
        TypTabR20 = True : TypTabR30 = True : TypTabR40 = True : TypTabR50 = True : TypTabR61 = False : TypTabR62 = True : TypTabR84 = False
        TypTabR83 = False : TypTabR81 = True : TypTabR86 = False : TypTabR164 = False : TypTabR163 = False : TypTabR161 = True : TypTabR165 = False
        TypTabR166 = False : TypTabR324 = False : TypTabR323 = False : TypTabR321 = True : TypTabR325 = False : TypTabR326 = False : TypTabR644 = False
        TypTabR641 = True : TypTabR643 = False : TypTabR646 = False : TypTabR128 = False
    End Sub
    Public Sub EraseTypTabDefault()
        TypTabR20 = False : TypTabR30 = False : TypTabR40 = False : TypTabR50 = False : TypTabR61 = False : TypTabR62 = False : TypTabR84 = False
        TypTabR83 = False : TypTabR81 = False : TypTabR86 = False : TypTabR164 = False : TypTabR163 = False : TypTabR161 = False : TypTabR165 = False
        TypTabR166 = False : TypTabR324 = False : TypTabR323 = False : TypTabR321 = False : TypTabR325 = False : TypTabR326 = False : TypTabR644 = False
        TypTabR641 = False : TypTabR643 = False : TypTabR646 = False : TypTabR128 = False
    End Sub

    Public Sub EffacePanel()
        ' Clears indices 266 to 800, that is 535 lines. This span also covers the pool-table
        ' panels and match ranges up to 694.
        For Idx As Int32 = PANELdeb To PANELfin
            gTab(Idx) = ""
        Next
    End Sub
    Public Function CodeOK(Code As String) As Boolean
        ' The test comes first because both tables contain padding rows with an empty code, which
        ' a blank code would otherwise match. Codes with surrounding spaces are compared as given,
        ' not trimmed.
        If Trim(Code) = "" Then Return False
        For y As Integer = 0 To UBound(SingnaturesDeTabDePoulesOption1)
            If SingnaturesDeTabDePoulesOption1(y, 0) = Code Then Return True
        Next
        For i As Integer = 0 To UBound(SingnaturesDeTabDePoulesOption2)
            If SingnaturesDeTabDePoulesOption2(i, 0) = Code Then Return True
        Next
        Return False
    End Function
End Module
