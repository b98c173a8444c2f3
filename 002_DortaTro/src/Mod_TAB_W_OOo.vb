' Fills a table template from an array of id/text pairs, either in Microsoft Word through Interop
' (AfficheTABWORDbis) or in OpenOffice through its UNO automation bridge (AfficheTABOOoBIS, which
' hands over to ProcessBIS). The TypTb code picks both the template file in the Tables folder next
' to the executable and a set of fixed index ranges. Each array position is then routed by its
' index alone to one of three kinds of box: flag picture plus short name, full text, or short name
' only. On the OpenOffice side the template's text frames are scanned first, and those whose text
' starts with "id" are sorted by their number into tabCombiNomIDFrames. Every later write turns
' the digits of an entry's id into a position in that sorted table, so the scan must come before
' ProcessBIS on the same document. The scratch fields and the document objects are shared by both
' paths and rewritten for every entry, so one display has to finish before another starts.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Partial Module Mod_TAB_W_OOo


    ''' <summary>
    ''' Each element holds a frame's untrimmed text and its frame name joined by "$", for example
    ''' "id12$Frame7". AfficheTABOOoBIS rebuilds it on every call to exactly as many elements as id
    ''' frames, then sorts it by id number, so element n - 1 belongs to the frame whose text is id
    ''' n. The OOo writers split an element on "$" and take the second part as the frame name, so
    ''' frame texts must not themselves contain "$".
    ''' </summary>
    Public tabCombiNomIDFrames() As String

    '********************************************************************************
    '*
    '*  Affiche dans Word ou Word OOo les données du tableau
    '*
    '*  Mise à jour 19_02_2012
    '*
    '*  Frame uniquement dans WORD !!!
    '*
    '********************************************************************************

    Structure strId_strData
        ''' <summary>
        ''' The fill loops trim this value and skip the entry when it is blank, but the entry still
        ''' keeps its index, so the positional layout does not shift. On the OpenOffice path the
        ''' digits of this id choose the target frame.
        ''' </summary>
        Public sId As String               'Nom court du type "A25"
        ''' <summary>
        ''' Text for the box. The loops derive from it a short name of at most 20 characters and an
        ''' extension. For first-column entries, the flag is taken from the sData of another entry a
        ''' fixed distance further on in the array.
        ''' </summary>
        Public sData As String
    End Structure

    Private idd As Integer = 0
    ''' <summary>
    ''' These four scratch fields are shared by AfficheTABWORDbis and ProcessBIS. Every loop pass
    ''' overwrites them from tbw(i), even when the id is blank, so after a call they hold the values
    ''' derived from the last array entry.
    ''' </summary>
    Private NomID As String = ""
    ''' <summary>
    ''' Holds at most the first 20 characters of the name returned by
    ''' Nom_Combattant_sans_provenance. It is written into every box except those in the four-entry
    ''' full-text range.
    ''' </summary>
    Private TexteNomSeul As String = ""
    ''' <summary>
    ''' sData unchanged; only the full-text range writes it as is.
    ''' </summary>
    Private TexteComplet As String = ""
    ''' <summary>
    ''' The result of Renvoie_EXT on the full text. Only the podium range turns it into a picture
    ''' path.
    ''' </summary>
    Private Ext_seule As String = ""

    '
    'Cherche l'extension du Nom du Pays. Ex: FR si "NOM-FR-BEL-38"
    '
    Public Function str_Ext_Dans_Name(ByVal Name As String) As String
        ' Takes the second dash-separated field and keeps at most its first three characters in
        ' upper case. "NOM-FR-BEL-38" splits into NOM, FR, BEL, 38 and returns "FR"; "A-france"
        ' returns "FRA". A name with no dash gives a one-element array with UBound 0, so the
        ' result is empty.
        Dim tb() As String = Split(Name, "-")
        If tb Is Nothing Then Return ""
        If UBound(tb) > 0 Then Return UCase(Mid(tb(1), 1, 3))
        Return ""
    End Function

    ''' <summary>
    ''' Scans linearly and returns the index of the first element equal to iCh, so with duplicates
    ''' the lowest index wins. When nothing matches it returns 1000, which callers must read as "not
    ''' found". For {5, 9, 9} and 9 the result is 1; for 4 it is 1000.
    ''' </summary>
    Public Function intPlace_iCh_Dans_Tab(ByVal Tab() As Integer, ByVal iCh As Integer) As Integer
        For i As Integer = 0 To UBound(Tab)
            If tab(i) = iCh Then Return i
        Next
        'Pas trouvé, donc renvoi la valeur 1000 
        Return 1000
    End Function

    ''' <summary>
    ''' Word path: creates a document from the .doc template chosen by TypTb and passes each
    ''' non-blank tbw entry to one of the box-writing helpers, chosen by the entry's index. Word is
    ''' shown only at the end. The array must be long enough for the flag lookups, because a
    ''' non-blank entry at index i in the first-column range reads tbw(i + LIGNESCOURANT_Image).
    ''' </summary>
    Public Sub AfficheTABWORDbis(ByVal tbw() As strId_strData, ByVal TypTb As String)

        ' Templates are looked up in a Tables folder beside the executable, for example
        ' C:\Prog\Tables\DocTab8_DR.doc. The OpenOffice path reads its .odt templates from the
        ' same folder.
        Dim Directory As String = My.Application.Info.DirectoryPath & "\Tables"
        Dim lesprocess() As Process
        Dim i, Yeah, nbTbx As Integer
        nbTbx = 0
        Yeah = 0

        lesprocess = Process.GetProcesses()

        '-----------------------
        'cree l'instance word
        '-----------------------
        AppWord = New Microsoft.Office.Interop.Word.ApplicationClass

        ' Every early exit in this block calls Quit on the Word instance just created, so a
        ' missing template or a failing Documents.Add does not leave that instance running.
        Try
            ' There are three families (DR, RI, SR) of 8-, 16-, 32- and 64-entry layouts. Each
            ' case first checks that its .doc file exists. If it does not, it shows entry 224 of
            ' the current language table followed by the full path, then quits Word.
            Select Case TypTb
                ' Both 8-entry codes share the DR template.
                Case "Form8DRF", "Form8RI" 'ok
                    nbTbx = 8
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab8_DR.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab8_DR.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        ' Documents.Add with a template path creates a new, unsaved document based
                        ' on that file instead of opening the .doc itself, so the template stays
                        ' unchanged. The last argument keeps the new document invisible while it
                        ' is filled.
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab8_DR.doc", False, , False)
                    End If

                Case "Form16DRF"
                    nbTbx = 16
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab16_DR.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab16_DR.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab16_DR.doc", False, , False)
                    End If

                Case "Form32DRF"
                    nbTbx = 32
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab32_DR.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab32_DR.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab32_DR.doc", False, , False)
                    End If

                Case "Form64DRF"
                    nbTbx = 64
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab64_DR.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab64_DR.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab64_DR.doc", False, , False)
                    End If

                Case "Form16RI"
                    nbTbx = 32
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab16_RI.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab16_RI.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab16_RI.doc", False, , False)
                    End If

                Case "Form32RI"
                    nbTbx = 32
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab32_RI.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab32_RI.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab32_RI.doc", False, , False)
                    End If

                Case "Form64RI"
                    nbTbx = 64
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab64_RI.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab64_RI.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab64_RI.doc", False, , False)
                    End If

                Case "Form16SRF"
                    nbTbx = 64
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab16_SR.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab16_SR.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab16_SR.doc", False, , False)
                    End If

                Case "Form32SRF"
                    nbTbx = 64
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab32_SR.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab32_SR.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab32_SR.doc", False, , False)
                    End If

                Case "Form64SRF"
                    nbTbx = 64
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab64_SR.doc") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab64_SR.doc")
                        AppWord.Quit()
                        Exit Sub
                    Else
                        MonDoc = AppWord.Documents.Add(Directory + "\DocTab64_SR.doc", False, , False)
                    End If

            End Select
            ' Activates the newly created document before any box is written.
            MonDoc.Activate()


        Catch ex As Exception
            ' Any Interop error raised while creating the document is reported by its message, and
            ' Word is closed before returning.
            MsgBox(ex.Message)
            AppWord.Quit()
            Exit Sub
        End Try

        ' Each layout follows one scheme, with L = LIGNESCOURANT_Image and n = 8, 16, 32 or 64.
        ' Indices 0..n-1 get a flag read from tbw(i + L) plus their short name, and indices
        ' L-8..L-1 get the flag of their own extension plus their short name. Four indices near
        ' the end get the full text, and all others get the short name only. Select Case stops at
        ' the first matching range.
        Select Case TypTb
            ' 8 entries: L = 33. First column 0..7 reads its flags from entries 33..40, podium is
            ' 25..32 and full text is 60..63. Any non-blank entry among 0..7 therefore needs
            ' UBound(tbw) of at least i + 33.
            Case "Form8DRF", "Form8RI"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                ' This value is both the flag offset and the row just after the podium range,
                ' whose last index is L - 1 = 32.
                LIGNESCOURANT_Image = 33
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 8
                ' Converts 1-based column numbers to 0-based array indices, so columns 1 and 8
                ' become indices 0 and 7.
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 26 'ok
                Dim Ligne_Image As Integer = 33 'ok
                ' Text and Pied bound the four full-text entries, rows 61 to 64 in 1-based terms.
                Dim Ligne_Text As Integer = 61 'ok
                Dim Ligne_Pied As Integer = 64 'ok

                ' Applies the same 1-based to 0-based shift to the row markers: 26, 33, 61 and 64
                ' become 25, 32, 60 and 63.
                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                ' Walks every index, blank or not. The id is trimmed before the test, so an id
                ' made only of spaces counts as blank.
                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    ' Mid from position 1 with length 20 keeps at most 20 characters and leaves
                    ' shorter names unchanged.
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    ' A blank id skips all writing, although the derived fields above were still
                    ' recomputed for this entry.
                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Example: i = 3 with a non-blank id writes its own short name into
                            ' box NomID, with the flag path derived from tbw(36).sData.
                            Case idxcolALLER_Image To idxcolRETOUR_Image 'de 0 à 7
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 8, 13)
                            ' Example: i = 28 uses the extension parsed from its own text rather
                            ' than from another entry.
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            ' These four indices receive sData with no 20-character limit and no
                            ' picture.
                            Case idxligneTexte To idxlignePied 'ok de 60 à 63
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            ' Examples are index 10 or 45. Entries 33..40 also land here: they
                            ' supply flags to the first column and are still written as names into
                            ' their own boxes.
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next

            ' 16-entry DR layout: L = 57. First column 0..15 reads flags from entries 57..72,
            ' podium is 49..56 and full text is 104..107.
            Case "Form16DRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                ' Offset used for the first-column flags; the podium ends at 56, one below it.
                LIGNESCOURANT_Image = 57
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 16
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 50 'ok
                Dim Ligne_Image As Integer = 57 'ok
                Dim Ligne_Text As Integer = 105 'ok
                Dim Ligne_Pied As Integer = 108 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Example: i = 15 takes its flag from tbw(72), the highest slot this
                            ' layout reads.
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 8, 13)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            ' Entries 104..107 keep their whole text.
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 32-entry DR layout: L = 97. First column 0..31 reads flags from 97..128, podium is
            ' 89..96 and full text is 180..183.
            Case "Form32DRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 97
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 32
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 90 'ok
                Dim Ligne_Image As Integer = 97 'ok
                Dim Ligne_Text As Integer = 181 'ok
                Dim Ligne_Pied As Integer = 184 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' i = 31 reads tbw(128), so a filled first column needs at least 129
                            ' elements.
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 8, 13)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next

            ' 64-entry DR layout: L = 169. First column 0..63 reads flags from 169..232, podium is
            ' 161..168 and full text is 320..323.
            Case "Form64DRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 169
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 64
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 162 'ok
                Dim Ligne_Image As Integer = 169 'ok
                Dim Ligne_Text As Integer = 321 'ok
                Dim Ligne_Pied As Integer = 324 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Unlike the 8-, 16- and 32-entry DR layouts, the first-column boxes
                            ' here pass 7 and 10 as the last two arguments instead of 8 and 13.
                            ' The podium still passes 8 and 13.
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 7, 10)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 16-entry RI layout: L = 65. First column 0..15 reads flags from 65..80, podium is
            ' 57..64 and full text is 116..119.
            Case "Form16RI"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 65
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 16
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 58 'ok
                Dim Ligne_Image As Integer = 65 'ok
                Dim Ligne_Text As Integer = 117 'ok
                Dim Ligne_Pied As Integer = 120 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' The first column uses 7 and 10, as in every RI and SR layout.
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 7, 10)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 32-entry RI layout: L = 129. First column 0..31 reads flags from 129..160, podium is
            ' 121..128 and full text is 228..231.
            Case "Form32RI"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 129
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 32
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 122 'ok
                Dim Ligne_Image As Integer = 129 'ok
                Dim Ligne_Text As Integer = 229 'ok
                Dim Ligne_Pied As Integer = 232 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Example: i = 0 takes its flag from tbw(129).
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 7, 10)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 64-entry RI layout: L = 257. First column 0..63 reads flags from 257..320, podium is
            ' 249..256 and full text is 452..455, so a filled first column needs at least 321
            ' elements.
            Case "Form64RI"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 257
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 64
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 250 'ok
                Dim Ligne_Image As Integer = 257 'ok
                Dim Ligne_Text As Integer = 453 'ok
                Dim Ligne_Pied As Integer = 456 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 7, 10)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 16-entry SR layout: L = 49. First column 0..15 reads flags from 49..64, podium is
            ' 41..48 and full text is 92..95.
            Case "Form16SRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 49
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 16
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 42 'ok
                Dim Ligne_Image As Integer = 49 'ok
                Dim Ligne_Text As Integer = 93 'ok
                Dim Ligne_Pied As Integer = 96 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Example: i = 15 reads tbw(64).
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 7, 10)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 32-entry SR layout: L = 85. First column 0..31 reads flags from 85..116, podium is
            ' 77..84 and full text is 162..165.
            Case "Form32SRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 85
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 32
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 78 'ok
                Dim Ligne_Image As Integer = 85 'ok
                Dim Ligne_Text As Integer = 163 'ok
                Dim Ligne_Pied As Integer = 166 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 7, 10)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 64-entry SR layout: L = 153. First column 0..63 reads flags from 153..216, podium is
            ' 145..152 and full text is 296..299.
            Case "Form64SRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 153
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 64
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 146 'ok
                Dim Ligne_Image As Integer = 153 'ok
                Dim Ligne_Text As Integer = 297 'ok
                Dim Ligne_Pied As Integer = 300 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Example: i = 63 reads tbw(216).
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, 7, 10)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_Dans_Podium_BIS(strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, 8, 13)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_BIS(NomID, TexteNomSeul)
                        End Select
                    End If
                Next
        End Select

        ' Word stays hidden while boxes are written and becomes visible only here. A failure at
        ' this step is only reported, and the filled document stays open.
        Try
            AppWord.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Finds the first text box in MonDoc whose text, reduced to letters and digits, equals the
    ''' trimmed sId, and returns that shape's name reduced the same way. Returns "" when no box
    ''' matches. sId is only trimmed, not reduced, so an id containing a dash or an inner space can
    ''' never match.
    ''' </summary>
    Private Function Renvoie_Name_à_partir_de_sId(ByVal sId As String) As String
        ' Shapes that are not text boxes, such as pictures, are skipped before their TextFrame is
        ' read.
        For Each shp As Word.Shape In MonDoc.Shapes
            If shp.Type = Microsoft.Office.Core.MsoShapeType.msoTextBox Then
                If str_Seulement_Caractères_Simples(shp.TextFrame.TextRange.Text) = Trim(sId) Then
                    Return str_Seulement_Caractères_Simples(shp.Name)
                End If
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Keeps only characters whose upper-case form is one of A-Z or 0-9, in their original case.
    ''' "id 12" followed by a paragraph mark becomes "id12", and "N°5" becomes "N5". Accented
    ''' letters such as é are dropped because their upper-case form is not in the list.
    ''' </summary>
    Private Function str_Seulement_Caractères_Simples(ByVal txt As String) As String
        Dim chaine As String = ""
        For Each c As Char In txt
            ' InStr returns a 1-based position or 0, and any non-zero result counts as True.
            If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ1234567890", UCase(c)) Then
                chaine = chaine & c
            End If
        Next
        Return chaine
    End Function

    ''' <summary>
    ''' OpenOffice path: starts the UNO bridge, loads the .odt template for TypTb into a hidden
    ''' window and records its text frames. ProcessBIS then writes tbw into them, and the window is
    ''' shown. Unlike the Word path, this one also accepts Form8SR.
    ''' </summary>
    Public Sub AfficheTABOOoBIS(ByVal tbw() As strId_strData, ByVal TypTb As String)

        Dim iMAge() As Integer
        Dim ocurence, JsP As Integer
        ' Both counters start at -1 and are incremented before use. The first frame therefore goes
        ' to index 0, and each ReDim Preserve grows its array by exactly one element.
        ocurence = -1
        JsP = -1
        Dim Directory As String = My.Application.Info.DirectoryPath & "\Tables"
        Dim FICHITab As String = ""

        '-----------------------
        'cree l'instance OOo
        '-----------------------
        Try
            ' CreateObject on the service manager ProgID fails when no OpenOffice installation is
            ' registered for automation. That failure, or a failing Desktop creation, ends the
            ' call with a message.
            serviceManager = CreateObject("com.sun.star.serviceManager") 'conflit avec Word...
            Desktop = serviceManager.createInstance("com.sun.star.frame.Desktop")
        Catch ex As Exception
            MsgBox("Open Office missing!")
            Exit Sub
        End Try

        Try
            Select Case TypTb 'ok
                ' Form8SR has a case here and in ProcessBIS but none in the Word path. Every case
                ' only records the path after confirming the file exists.
                Case "Form8DRF", "Form8RI", "Form8SR"
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab8_DR.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab8_DR.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab8_DR.odt"
                    End If
                Case "Form16DRF"
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab16_DR.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab16_DR.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab16_DR.odt"
                    End If
                Case "Form32DRF"
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab32_DR.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab32_DR.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab32_DR.odt"
                    End If
                Case "Form64DRF" 'ok
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab64_DR.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab64_DR.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab64_DR.odt"
                    End If
                Case "Form16RI"
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab16_RI.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab16_RI.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab16_RI.odt"
                    End If
                Case "Form32RI"
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab32_RI.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab32_RI.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab32_RI.odt"
                    End If
                Case "Form64RI" 'ok
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab64_RI.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab64_RI.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab64_RI.odt"
                    End If
                Case "Form16SRF"
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab16_SR.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab16_SR.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab16_SR.odt"
                    End If
                Case "Form32SRF"
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab32_SR.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab32_SR.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab32_SR.odt"
                    End If
                Case "Form64SRF" 'ok
                    If Not My.Computer.FileSystem.FileExists(Directory + "\DocTab64_SR.odt") Then
                        MsgBox(TabLangCur(224) & Directory + "\DocTab64_SR.odt")
                        Exit Sub
                    Else
                        FICHITab = Directory + "\DocTab64_SR.odt"
                    End If
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' An unmatched TypTb leaves FICHITab empty, so the call stops here after releasing the
        ' service manager reference.
        If FICHITab = "" Then
            MsgBox("No file '" + TypTb + "' in folder \Tables")
            serviceManager = Nothing
            Exit Sub
        End If

        FICHITab = "file:///" + FICHITab
        FICHITab = Replace(FICHITab, "\", "/")

        Dim args() As Object
        ' ReDim to -1 gives a zero-length array, which is passed as the empty property list for
        ' loading.
        ReDim args(-1)
        Dim Doc As Object

        ' The _blank target opens the file in a new frame. No load properties are given, so the
        ' .odt opens as itself, not as an untitled copy.
        Doc = Desktop.loadComponentFromURL(FICHITab, "_blank", 0, args)
        ' The window stays hidden while frames are read and written, and is shown again after
        ' ProcessBIS.
        Doc.getCurrentController.getFrame.getContainerWindow.setVisible(False)

        Dim idx, MaxIdx As Integer
        ' Count - 1 is the last valid frame index. A template without frames gives -1, and the
        ' loop body never runs.
        MaxIdx = Doc.TextFrames.Count - 1
        Dim TFN() As Object
        Dim TexteFrame As String
        For idx = 0 To MaxIdx
            ' The element name list is fetched again on every pass. Only indices whose name entry
            ' is not null are recorded.
            TFN = Doc.TextFrames.ElementNames()
            If Not (TFN(idx) Is Nothing) Then
                ' Frame is a shared object variable, reused here to hold the current frame.
                Frame = Doc.TextFrames.GetbyIndex(idx)
                JsP += 1
                ' Every recorded frame, whatever its text, is kept at the same index JsP in the
                ' parallel arrays tabFramesNoms and tabFramesTextes. NameFrameFromTexte_OOo
                ' searches these arrays later.
                ReDim Preserve tabFramesNoms(JsP)
                ReDim Preserve tabFramesTextes(JsP)
                tabFramesNoms(JsP) = Frame.Name
                tabFramesTextes(JsP) = Frame.string
                ' Only frames whose trimmed text begins with "id" become write targets. Texts
                ' shorter than two characters return less from Mid and fail the test.
                If Mid(Trim(Frame.string), 1, 2) = "id" Then
                    ocurence += 1
                    ReDim Preserve tabCombiNomIDFrames(ocurence)
                    ReDim Preserve iMAge(ocurence)
                    ' The text and frame name are stored together, and the numeric sort key for
                    ' the same frame goes to the same index of iMAge.
                    tabCombiNomIDFrames(ocurence) = Frame.string & "$" & Frame.Name 'anti-chrono
                    iMAge(ocurence) = SeulsLeschiffres(Frame.string) 'anti-chrono
                Else
                    TexteFrame = Frame.string
                End If
            End If
        Next idx
        'Un tableau des cases Images
        System.Array.Sort(iMAge, tabCombiNomIDFrames)
        ' ProcessBIS relies on the sort just above. Array.Sort orders iMAge and moves each
        ' tabCombiNomIDFrames element along with its key, so frames with texts id3, id1, id2 end
        ' up ordered id1, id2, id3, and id n sits at index n - 1. If no frame text starts with
        ' "id", iMAge is still Nothing and Array.Sort throws ArgumentNullException, which is not
        ' caught here.
        ProcessBIS(Doc, tbw, TypTb)
        Doc.getCurrentController.getFrame.getContainerWindow.setVisible(True)

    End Sub

    Private Function Nom_du_Frame_correspondant_à_id(ByVal ch As String) As String
        For Each w As String In tabFramesTextes
        Next
    End Function
    ''' <summary>
    ''' Writes tbw into the frames recorded by AfficheTABOOoBIS, using the same index ranges per
    ''' layout as AfficheTABWORDbis. Each frame is found from the digits of the entry's id through
    ''' tabCombiNomIDFrames, so this must run after that table has been rebuilt and sorted for the
    ''' same Doc.
    ''' </summary>
    Private Sub ProcessBIS(ByVal Doc As Object, ByVal tbw() As strId_strData, ByVal TypTb As String)
        ' The first pair sizes first-column pictures and the second pair sizes podium pictures.
        ' Insère_IMage_Et_TEXte_OOo receives each first value as Haut and each second as Larg, and
        ' InsertImage_OOo sets Width from Larg and Height from Haut. A first-column picture thus
        ' gets Width 300 and Height 200, and a podium picture Width 350 and Height 250, in UNO
        ' hundredths of a millimetre.
        Dim WritePAGEIMage As Integer = 200 'width
        Dim HeigthPAGEIMage As Integer = 300 'height
        Dim WritePAGE As Integer = 250
        Dim HeigthPAGE As Integer = 350

        Dim PositionID As Integer = -1

        Dim i As Integer

        Select Case TypTb
            ' Uses the same ranges as the Word 8-entry layout: first column 0..7 with flags from
            ' 33..40, podium 25..32, full text 60..63. Form8SR is also handled here.
            Case "Form8DRF", "Form8RI", "Form8SR"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 33
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 8
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 26 'ok
                Dim Ligne_Image As Integer = 33 'ok
                Dim Ligne_Text As Integer = 61 'ok
                Dim Ligne_Pied As Integer = 64 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                ' For every non-blank id, SeulsLeschiffres must yield a number from 1 up to the
                ' number of id frames found. Otherwise the lookup in tabCombiNomIDFrames goes out
                ' of range.
                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Example: i = 2 looks up the frame for its id, writes its short name
                            ' there and appends the picture whose path comes from tbw(35).sData.
                            Case idxcolALLER_Image To idxcolRETOUR_Image 'de 0 à 7
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            ' Podium entries 25..32 get the larger 250 and 350 pair and a flag
                            ' from their own extension.
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            ' Indices 60..63 get the whole sData and no picture.
                            Case idxligneTexte To idxlignePied 'ok de 60 à 63
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            ' All other indices, including the flag sources 33..40, get their
                            ' short name only.
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 16-entry DR: L = 57. First column 0..15 reads flags from 57..72, podium is 49..56
            ' and full text is 104..107.
            Case "Form16DRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 57
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 16
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 50 'ok
                Dim Ligne_Image As Integer = 57 'ok
                Dim Ligne_Text As Integer = 105 'ok
                Dim Ligne_Pied As Integer = 108 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            ' Example: i = 10 takes its flag from tbw(67).
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 32-entry DR: L = 97. First column 0..31 reads flags from 97..128, podium is 89..96
            ' and full text is 180..183.
            Case "Form32DRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 97
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 32
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 90 'ok
                Dim Ligne_Image As Integer = 97 'ok
                Dim Ligne_Text As Integer = 181 'ok
                Dim Ligne_Pied As Integer = 184 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 64-entry DR: L = 169. First column 0..63 reads flags from 169..232, podium is
            ' 161..168 and full text is 320..323. Unlike the Word path, OOo uses the same picture
            ' sizes for every layout.
            Case "Form64DRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 169
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 64
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 162 'ok
                Dim Ligne_Image As Integer = 169 'ok
                Dim Ligne_Text As Integer = 321 'ok
                Dim Ligne_Pied As Integer = 324 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 16-entry RI: L = 65. First column 0..15 reads flags from 65..80, podium is 57..64
            ' and full text is 116..119.
            Case "Form16RI"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 65
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 16
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 58 'ok
                Dim Ligne_Image As Integer = 65 'ok
                Dim Ligne_Text As Integer = 117 'ok
                Dim Ligne_Pied As Integer = 120 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 32-entry RI: L = 129. First column 0..31 reads flags from 129..160, podium is
            ' 121..128 and full text is 228..231.
            Case "Form32RI"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 129
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 32
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 122 'ok
                Dim Ligne_Image As Integer = 129 'ok
                Dim Ligne_Text As Integer = 229 'ok
                Dim Ligne_Pied As Integer = 232 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 64-entry RI: L = 257. First column 0..63 reads flags from 257..320, podium is
            ' 249..256 and full text is 452..455.
            Case "Form64RI"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 257
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 64
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 250 'ok
                Dim Ligne_Image As Integer = 257 'ok
                Dim Ligne_Text As Integer = 453 'ok
                Dim Ligne_Pied As Integer = 456 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 16-entry SR: L = 49. First column 0..15 reads flags from 49..64, podium is 41..48
            ' and full text is 92..95.
            Case "Form16SRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 49
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 16
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 42 'ok
                Dim Ligne_Image As Integer = 49 'ok
                Dim Ligne_Text As Integer = 93 'ok
                Dim Ligne_Pied As Integer = 96 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 32-entry SR: L = 85. First column 0..31 reads flags from 85..116, podium is 77..84
            ' and full text is 162..165.
            Case "Form32SRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 85
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 32
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 78 'ok
                Dim Ligne_Image As Integer = 85 'ok
                Dim Ligne_Text As Integer = 163 'ok
                Dim Ligne_Pied As Integer = 166 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
            ' 64-entry SR: L = 153. First column 0..63 reads flags from 153..216, podium is
            ' 145..152 and full text is 296..299.
            Case "Form64SRF"
                Dim ColonnesALLERImage, LIGNESCOURANT_Image, ColonnesRETOURImage As Integer
                LIGNESCOURANT_Image = 153
                ColonnesALLERImage = 1
                ColonnesRETOURImage = 64
                Dim idxcolALLER_Image As Integer = ColonnesALLERImage - 1 'ok
                Dim idxcolRETOUR_Image As Integer = ColonnesRETOURImage - 1 'ok
                Dim Ligne_Debut As Integer = 146 'ok
                Dim Ligne_Image As Integer = 153 'ok
                Dim Ligne_Text As Integer = 297 'ok
                Dim Ligne_Pied As Integer = 300 'ok

                Dim idxlignedebut As Integer = Ligne_Debut - 1  'ok
                Dim idxligneimage As Integer = Ligne_Image - 1 'ok
                Dim idxligneTexte As Integer = Ligne_Text - 1 'ok
                Dim idxlignePied As Integer = Ligne_Pied - 1  'ok


                For i = 0 To UBound(tbw)

                    NomID = Trim(tbw(i).sId)
                    TexteComplet = tbw(i).sData
                    Ext_seule = Renvoie_EXT(TexteComplet)
                    TexteNomSeul = Microsoft.VisualBasic.Mid(Nom_Combattant_sans_provenance(TexteComplet), 1, 20)

                    If NomID <> "" Then
                        '------------------------------------------------------------
                        ' Ici Image et pays ===> 1ère colonne et 1ère ligne
                        '-----------------------------------------------------------
                        Select Case i
                            Case idxcolALLER_Image To idxcolRETOUR_Image
                                '  Inscription drapeau dans premiere Colonne
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(tbw(i + LIGNESCOURANT_Image).sData), TexteNomSeul, NomID, WritePAGEIMage, HeigthPAGEIMage)
                            Case idxlignedebut To idxligneimage
                                'Insertion Image extension du pays et nom du coureur
                                Insère_IMage_Et_TEXte_OOo(Doc, strPathPays2lettres(Ext_seule), TexteNomSeul, NomID, WritePAGE, HeigthPAGE)
                            Case idxligneTexte To idxlignePied
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteComplet)
                            Case Else
                                Ecrit_Dans_strTBox_strCH_OOo(Doc, NomID, TexteNomSeul)
                        End Select
                    End If
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Treats the digits of NomTBox as a 1-based id and reads element id - 1 of the sorted
    ''' tabCombiNomIDFrames. For "id12" that is index 11, whose text after "$" is the frame name.
    ''' The frame text becomes TEX, and when IM is not Nothing the picture is added after it. Haut
    ''' and Larg are passed on in the order Larg, Haut.
    ''' </summary>
    Private Sub Insère_IMage_Et_TEXte_OOo(ByVal Doc As Object, ByVal IM As String, ByVal TEX As String, ByVal NomTBox As String, ByVal Haut As Integer, ByVal Larg As Integer)
        Dim tab() As String = Split(tabCombiNomIDFrames(CInt(SeulsLeschiffres(NomTBox)) - 1), "$")
        If tab Is Nothing Then Exit Sub
        If IM Is Nothing Then
            ' Assigning string replaces the whole frame text, including the id placeholder, so
            ' writing twice to one frame keeps only the last text.
            Doc.TextFrames.getByName(tab(1)).string = TEX
        Else
            Doc.TextFrames.getByName(tab(1)).string = TEX
            ' The frame is fetched again by name to receive the picture, and the text set on the
            ' line above stays in place.
            InsertImage_OOo(Doc, Doc.TextFrames.getByName(tab(1)), IM, Larg, Haut)
        End If
    End Sub

    ''' <summary>
    ''' Returns the name of the first recorded frame whose full, untrimmed text equals Texte
    ''' exactly, or "" when none does. The arrays it reads are those filled by the latest frame scan
    ''' in AfficheTABOOoBIS.
    ''' </summary>
    Private Function NameFrameFromTexte_OOo(ByVal Texte As String) As String
        For indx As Integer = 0 To UBound(tabFramesTextes)
            If tabFramesTextes(indx) = Texte Then Return tabFramesNoms(indx)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Uses the same id-to-frame lookup as Insère_IMage_Et_TEXte_OOo, then replaces the frame text
    ''' with strCH; no picture is involved. Example: strTBox "id4" selects element 3.
    ''' </summary>
    Private Sub Ecrit_Dans_strTBox_strCH_OOo(ByVal Doc As Object, ByVal strTBox As String, ByVal strCH As String)
        Dim tab() As String = Split(tabCombiNomIDFrames(CInt(SeulsLeschiffres(strTBox)) - 1), "$")
        If tab Is Nothing Then Exit Sub
        Doc.TextFrames.getByName(tab(1)).string = strCH
    End Sub


    'Pour OpenOffice
    Private Sub InsertImage_OOo(ByVal Doc As Object, ByVal Frame As Object, ByVal FileGraphPath As String, ByVal Larg As Integer, ByVal Haut As Integer)
        ' Creates a graphic object in Doc, points it at the image file, sizes it and inserts it
        ' into the frame's own text, so the picture sits inside the frame rather than in the page
        ' body.
        Dim curseur As Object
        ' GetText returns the frame's text, which both supplies the cursor and receives the
        ' picture.
        Dim textcursor As Object = Frame.GetText
        Dim Graphic As Object = Doc.createInstance("com.sun.star.text.GraphicObject")
        With Graphic
            .GraphicURL = "file:///" + FileGraphPath
            ' 1 is the AS_CHARACTER value of the UNO TextContentAnchorType enumeration, so the
            ' picture flows inline with the frame text.
            .AnchorType = 1
            ' Width takes Larg and Height takes Haut, both in hundredths of a millimetre.
            .Width = Larg
            .Height = Haut
        End With
        curseur = textcursor.createTextCursor
        ' goToEnd(True) stretches the cursor over the whole frame text. Because insertTextContent
        ' is called with absorb set to False, that text is kept rather than replaced by the
        ' picture.
        curseur.goToEnd(True)
        textcursor.insertTextContent(curseur, Graphic, False)
    End Sub

End Module
