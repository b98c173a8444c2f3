' Fills Word bracket templates with competitor names and flags, runs single matches of elimination
' brackets drawn on forms, and resolves names, country extensions and flag image paths.
' AfficheTABWORD opens a template into the shared AppWord/MonDoc pair. chargeTabCorrespondance
' then orders the template's "id"-tagged shapes so that entry i of the caller's array lands in the
' i-th shape. LanceMatchINT128 reads the two names of a bracket row and looks ahead to the next
' playable matches through imatchA2Combattants. It then opens the scoring forms and writes the
' winner and score back into the row before saving. Names carry a country extension after a "-",
' which the str_ helpers add or strip by scanning the "name-extension" records kept in gTab from
' index 10.
Imports System.IO.Path
Imports Microsoft.Office.Interop

Partial Module ModuleTABINT

    ''' <summary>
    ''' Result grid of 131 rows by 4 columns; SauveResultsTABINT128DsgTab flattens it row by row
    ''' into gTab starting at index 900.
    ''' </summary>
    Public TABINT128Rresults(130, 3) As String
    ''' <summary>
    ''' Fixed table of 131 rows of 8 integers each.
    ''' </summary>
    Public TABINT128AvanceText(,) As Integer = {
        {1, 1, 146, 2, 147, 65, 218, 0}, {1, 3, 148, 4, 149, 66, 219, 0},
        {1, 5, 150, 6, 151, 67, 220, 0}, {1, 7, 152, 8, 153, 68, 221, 0},
        {1, 9, 154, 10, 155, 69, 222, 0}, {1, 11, 156, 12, 157, 70, 223, 0},
        {1, 13, 158, 14, 159, 71, 224, 0}, {1, 15, 160, 16, 161, 72, 225, 0},
        {1, 17, 162, 18, 163, 73, 226, 0}, {1, 19, 164, 20, 165, 74, 227, 0},
        {1, 21, 166, 22, 167, 75, 228, 0}, {1, 23, 168, 24, 169, 76, 229, 0},
        {1, 25, 170, 26, 171, 77, 230, 0}, {1, 27, 172, 28, 173, 78, 231, 0},
        {1, 29, 174, 30, 175, 79, 232, 0}, {1, 31, 176, 32, 177, 80, 233, 0},
        {1, 33, 178, 34, 179, 81, 234, 0}, {1, 35, 180, 36, 181, 82, 235, 0},
        {1, 37, 182, 38, 183, 83, 236, 0}, {1, 39, 184, 40, 185, 84, 237, 0},
        {1, 41, 186, 42, 187, 85, 238, 0}, {1, 43, 188, 44, 189, 86, 239, 0},
        {1, 45, 190, 46, 191, 87, 240, 0}, {1, 47, 192, 48, 193, 88, 241, 0},
        {1, 49, 194, 50, 195, 89, 242, 0}, {1, 51, 196, 52, 197, 90, 243, 0},
        {1, 53, 198, 54, 199, 91, 244, 0}, {1, 55, 200, 56, 201, 92, 245, 0},
        {1, 57, 202, 58, 203, 93, 246, 0}, {1, 59, 204, 60, 205, 94, 247, 0},
        {1, 61, 206, 62, 207, 95, 248, 0}, {1, 63, 208, 64, 209, 96, 249, 0},
        {2, 1, 146, 2, 147, 65, 218, 0}, {2, 3, 148, 4, 149, 66, 219, 0},
        {2, 5, 150, 6, 151, 67, 220, 0}, {2, 7, 152, 8, 153, 68, 221, 0},
        {2, 9, 154, 10, 155, 69, 222, 0}, {2, 11, 156, 12, 157, 70, 223, 0},
        {2, 13, 158, 14, 159, 71, 224, 0}, {2, 15, 160, 16, 161, 72, 225, 0},
        {2, 17, 162, 18, 163, 73, 226, 0}, {2, 19, 164, 20, 165, 74, 227, 0},
        {2, 21, 166, 22, 167, 75, 228, 0}, {2, 23, 168, 24, 169, 76, 229, 0},
        {2, 25, 170, 26, 171, 77, 230, 0}, {2, 27, 172, 28, 173, 78, 231, 0},
        {2, 29, 174, 30, 175, 79, 232, 0}, {2, 31, 176, 32, 177, 80, 233, 0},
        {2, 33, 178, 34, 179, 81, 234, 0}, {2, 35, 180, 36, 181, 82, 235, 0},
        {2, 37, 182, 38, 183, 83, 236, 0}, {2, 39, 184, 40, 185, 84, 237, 0},
        {2, 41, 186, 42, 187, 85, 238, 0}, {2, 43, 188, 44, 189, 86, 239, 0},
        {2, 45, 190, 46, 191, 87, 240, 0}, {2, 47, 192, 48, 193, 88, 241, 0},
        {2, 49, 194, 50, 195, 89, 242, 0}, {2, 51, 196, 52, 197, 90, 243, 0},
        {2, 53, 198, 54, 199, 91, 244, 0}, {2, 55, 200, 56, 201, 92, 245, 0},
        {2, 57, 202, 58, 203, 93, 246, 0}, {2, 59, 204, 60, 205, 94, 247, 0},
        {2, 61, 206, 62, 207, 95, 248, 0}, {2, 63, 208, 64, 209, 96, 249, 0},
        {1, 65, 0, 66, 0, 97, 250, 0}, {1, 67, 0, 68, 0, 98, 251, 0},
        {1, 69, 0, 70, 0, 99, 252, 0}, {1, 71, 0, 72, 0, 100, 253, 0},
        {1, 73, 0, 74, 0, 101, 254, 0}, {1, 75, 0, 76, 0, 102, 255, 0},
        {1, 77, 0, 78, 0, 103, 256, 0}, {1, 79, 0, 80, 0, 104, 257, 0},
        {1, 81, 0, 82, 0, 105, 258, 0}, {1, 83, 0, 84, 0, 106, 259, 0},
        {1, 85, 0, 86, 0, 107, 260, 0}, {1, 87, 0, 88, 0, 108, 261, 0},
        {1, 89, 0, 90, 0, 109, 262, 0}, {1, 91, 0, 92, 0, 110, 263, 0},
        {1, 93, 0, 94, 0, 111, 264, 0}, {1, 95, 0, 96, 0, 112, 265, 0},
        {2, 65, 0, 66, 0, 97, 250, 0}, {2, 67, 0, 68, 0, 98, 251, 0},
        {2, 69, 0, 70, 0, 99, 252, 0}, {2, 71, 0, 72, 0, 100, 253, 0},
        {2, 73, 0, 74, 0, 101, 254, 0}, {2, 75, 0, 76, 0, 102, 255, 0},
        {2, 77, 0, 78, 0, 103, 256, 0}, {2, 79, 0, 80, 0, 104, 257, 0},
        {2, 81, 0, 82, 0, 105, 258, 0}, {2, 83, 0, 84, 0, 106, 259, 0},
        {2, 85, 0, 86, 0, 107, 260, 0}, {2, 87, 0, 88, 0, 108, 261, 0},
        {2, 89, 0, 90, 0, 109, 262, 0}, {2, 91, 0, 92, 0, 110, 263, 0},
        {2, 93, 0, 94, 0, 111, 264, 0}, {2, 95, 0, 96, 0, 112, 265, 0},
        {1, 97, 0, 98, 0, 113, 266, 0}, {1, 99, 0, 100, 0, 114, 267, 0},
        {1, 101, 0, 102, 0, 115, 268, 0}, {1, 103, 0, 104, 0, 116, 269, 0},
        {1, 105, 0, 106, 0, 117, 270, 0}, {1, 107, 0, 108, 0, 118, 271, 0},
        {1, 109, 0, 110, 0, 119, 272, 0}, {1, 111, 0, 112, 0, 120, 273, 0},
        {2, 97, 0, 98, 0, 113, 266, 0}, {2, 99, 0, 100, 0, 114, 267, 0},
        {2, 101, 0, 102, 0, 115, 268, 0}, {2, 103, 0, 104, 0, 116, 269, 0},
        {2, 105, 0, 106, 0, 117, 270, 0}, {2, 107, 0, 108, 0, 118, 271, 0},
        {2, 109, 0, 110, 0, 119, 272, 0}, {2, 111, 0, 112, 0, 120, 273, 0},
        {1, 113, 0, 114, 0, 121, 274, 0}, {1, 115, 0, 116, 0, 122, 275, 0},
        {1, 117, 0, 118, 0, 123, 276, 0}, {1, 119, 0, 120, 0, 124, 277, 0},
        {2, 113, 0, 114, 0, 121, 274, 0}, {2, 115, 0, 116, 0, 122, 275, 0},
        {2, 117, 0, 118, 0, 123, 276, 0}, {2, 119, 0, 120, 0, 124, 277, 0},
        {1, 121, 0, 122, 0, 125, 278, 16}, {1, 123, 0, 124, 0, 126, 279, 17},
        {2, 121, 0, 122, 0, 125, 278, 18}, {2, 123, 0, 124, 0, 126, 279, 19},
        {0, 16, 0, 17, 0, 20, 57, 0}, {0, 18, 0, 19, 0, 22, 58, 0},
        {0, 9, 0, 10, 0, 13, 54, 0}, {0, 11, 0, 12, 0, 14, 55, 0},
        {0, 20, 0, 21, 0, 24, 59, 0}, {0, 22, 0, 23, 0, 25, 60, 0},
        {0, 13, 0, 14, 0, 15, 56, 0}}
    ''' <summary>
    ''' Parallel arrays rebuilt by chargeTabCorrespondance: the numeric id of each template shape
    ''' and that shape's name, kept at the same position so sorting by id keeps each name beside its
    ''' id.
    ''' </summary>
    Public TabCorrespondanceIndex() As Integer
    Public TabCorrespondanceShapes() As String
    Dim idxTbCorr As Integer = 0

    Dim NamTest As String
    Dim idd As Integer = 0
    Dim env As String = My.Application.Info.DirectoryPath

    ''' <summary>
    ''' Word instance and document shared across this module; AfficheTABWORD sets them, and
    ''' chargeTabCorrespondance and Renomme walk MonDoc.Shapes, so MonDoc must be set before they
    ''' run.
    ''' </summary>
    Public AppWord As Word.Application
    Public MonDoc As Word.Document

    ''' <summary>
    ''' Pairs of a two-letter code (column 0) and a three-letter code (column 1);
    ''' strPathPays2lettres looks up column 1 and uses column 0 as the flag file name. Some
    ''' two-letter codes appear in several rows, so several three-letter codes lead to one file,
    ''' e.g. both "GER" and "DEU" give de.gif; each BE entry maps both to itself and to a second
    ''' code.
    ''' </summary>
    Private TabBi_2_lettres_3_lettres_CodesPays(,) As String = {
        {"AL", "ALB"}, {"AQ", "ATA"}, {"DE", "GER"}, {"DZ", "ALG"},
        {"AS", "ASM"}, {"AD", "AND"}, {"AO", "AGO"}, {"AG", "ATG"},
        {"AZ", "AZE"}, {"AR", "ARG"}, {"AU", "AUS"}, {"AT", "AUT"},
        {"BS", "BHS"}, {"BH", "BHR"}, {"BD", "BGD"}, {"AM", "ARM"},
        {"BB", "BRB"}, {"BE", "BEL"}, {"BM", "BMU"}, {"BT", "BTN"},
        {"BO", "BOL"}, {"BA", "BIH"}, {"BW", "BWA"}, {"BV", "BVT"},
        {"BR", "BRA"}, {"BZ", "BLZ"}, {"IO", "IOT"}, {"SB", "SLB"},
        {"VG", "VGB"}, {"BN", "BRN"}, {"BG", "BGR"}, {"MM", "MMR"},
        {"BI", "BDI"}, {"BY", "BLR"}, {"KH", "KHM"}, {"CM", "CMR"},
        {"CA", "CAN"}, {"CV", "CPV"}, {"KY", "CYM"}, {"CF", "CAF"},
        {"LK", "LKA"}, {"TD", "TCD"}, {"CL", "CHI"}, {"CN", "CHN"},
        {"TW", "TWN"}, {"CX", "CXR"}, {"CC", "CCK"}, {"CO", "COL"},
        {"KM", "COM"}, {"YT", "MYT"}, {"CG", "COG"}, {"CD", "COD"},
        {"CK", "COK"}, {"CR", "CRI"}, {"HR", "CRO"}, {"CU", "CUB"},
        {"CY", "CYP"}, {"CZ", "CZE"}, {"BJ", "BEN"}, {"DK", "DEN"},
        {"DK", "DNK"}, {"DM", "DMA"}, {"DO", "DOM"}, {"EC", "ECU"},
        {"SV", "SLV"}, {"GQ", "GNQ"}, {"ET", "ETH"}, {"ER", "ERI"},
        {"EE", "EST"}, {"FO", "FRO"}, {"FK", "FLK"}, {"GS", "SGS"},
        {"FJ", "FJI"}, {"FI", "FIN"}, {"FR", "FRA"}, {"GF", "GUF"},
        {"PF", "PYF"}, {"TF", "ATF"}, {"DJ", "DJI"}, {"GA", "GAB"},
        {"GE", "GEO"}, {"GM", "GMB"}, {"PS", "PSE"}, {"DE", "DEU"},
        {"GH", "GHA"}, {"GI", "GIB"}, {"KI", "KIR"}, {"GR", "GRE"},
        {"GL", "GRL"}, {"GD", "GRD"}, {"GP", "GLP"}, {"GU", "GUM"},
        {"GT", "GTM"}, {"GN", "GIN"}, {"GY", "GUY"}, {"HT", "HTI"},
        {"HM", "HMD"}, {"VA", "VAT"}, {"HN", "HND"}, {"HK", "HKG"},
        {"HU", "HUN"}, {"IS", "ISL"}, {"IN", "IND"}, {"ID", "IDN"},
        {"IR", "IRI"}, {"IQ", "IRQ"}, {"IE", "IRL"}, {"IL", "ISR"},
        {"IT", "ITA"}, {"CI", "CIV"}, {"JM", "JAM"}, {"JP", "JPN"},
        {"KZ", "KAZ"}, {"JO", "JOR"}, {"KE", "KEN"}, {"KP", "PRK"},
        {"KR", "KOR"}, {"KW", "KWT"}, {"KG", "KGZ"}, {"LA", "LAO"},
        {"LB", "LBN"}, {"LS", "LSO"}, {"LV", "LAT"}, {"LR", "LBR"},
        {"LY", "LBY"}, {"LI", "LIE"}, {"LT", "LTU"}, {"LU", "LUX"},
        {"MO", "MAC"}, {"MG", "MDG"}, {"MW", "MWI"}, {"MY", "MYS"},
        {"MV", "MDV"}, {"ML", "MLI"}, {"MT", "MLT"}, {"MQ", "MTQ"},
        {"MR", "MRT"}, {"MU", "MUS"}, {"MX", "MEX"}, {"MC", "MCO"},
        {"MN", "MNG"}, {"MD", "MDA"}, {"MS", "MSR"}, {"MA", "MAR"},
        {"MZ", "MOZ"}, {"OM", "OMN"}, {"NA", "NAM"}, {"NR", "NRU"},
        {"NP", "NPL"}, {"NL", "NED"}, {"AN", "ANT"}, {"AW", "ABW"},
        {"NC", "NCL"}, {"VU", "VUT"}, {"NZ", "NZL"}, {"NI", "NIC"},
        {"NE", "NER"}, {"NG", "NGA"}, {"NU", "NIU"}, {"NF", "NFK"},
        {"NO", "NOR"}, {"MP", "MNP"}, {"UM", "UMI"}, {"FM", "FSM"},
        {"MH", "MHL"}, {"PW", "PLW"}, {"PK", "PAK"}, {"PA", "PAN"},
        {"PG", "PNG"}, {"PY", "PRY"}, {"PE", "PER"}, {"PH", "PHL"},
        {"PN", "PCN"}, {"PL", "POL"}, {"PT", "PRT"}, {"GW", "GNB"},
        {"TL", "TLS"}, {"PR", "PRI"}, {"QA", "QAT"}, {"RE", "REU"},
        {"RO", "ROU"}, {"RU", "RUS"}, {"RW", "RWA"}, {"SH", "SHN"},
        {"KN", "KNA"}, {"AI", "AIA"}, {"LC", "LCA"}, {"PM", "SPM"},
        {"VC", "VCT"}, {"SM", "SMR"}, {"ST", "STP"}, {"SA", "SAU"},
        {"SN", "SEN"}, {"SC", "SYC"}, {"SL", "SLE"}, {"SG", "SGP"},
        {"SK", "SVK"}, {"VN", "VNM"}, {"SI", "SVN"}, {"SO", "SOM"},
        {"ZA", "ZAF"}, {"ZW", "ZWE"}, {"ES", "ESP"}, {"EH", "ESH"},
        {"SD", "SDN"}, {"RS", "SRB"}, {"SR", "SUR"}, {"SZ", "SWZ"},
        {"SE", "SWE"}, {"CH", "SUI"}, {"SY", "SYR"}, {"TJ", "TJK"},
        {"TH", "THA"}, {"TG", "TGO"}, {"TK", "TKL"}, {"TO", "TON"},
        {"TT", "TTO"}, {"AE", "ARE"}, {"TN", "TUN"}, {"TR", "TUR"},
        {"TM", "TKM"}, {"TC", "TCA"}, {"TV", "TUV"}, {"UG", "UGA"},
        {"UA", "UKR"}, {"MK", "MKD"}, {"EG", "EGY"}, {"GB", "GBR"},
        {"TZ", "TZA"}, {"US", "USA"}, {"VI", "VIR"}, {"BF", "BFA"},
        {"UY", "URY"}, {"UZ", "UZB"}, {"VE", "VEN"}, {"WF", "WLF"},
        {"WS", "WSM"}, {"YE", "YEM"}, {"YU", "YUG"}, {"ZM", "ZMB"},
        {"BE1", "BE1"}, {"BE2", "BE2"}, {"BE3", "BE3"}, {"BE4", "BE4"},
        {"BE5", "BE5"}, {"BE6", "BE6"}, {"BE7", "BE7"}, {"BE8", "BE8"},
        {"BE9", "BE9"}, {"BE10", "BE10"}, {"BE11", "BE11"}, {"BE12", "BE12"},
        {"BE13", "BE13"}, {"BE14", "BE14"}, {"BE15", "BE15"}, {"BE1", "VAN"},
        {"BE2", "VBR"}, {"BE3", "WBR"}, {"BE4", "VWV"}, {"BE5", "VOV"},
        {"BE6", "WHT"}, {"BE7", "WLG"}, {"BE8", "VLI"}, {"BE9", "WLX"},
        {"BE10", "WNA"}, {"BE12", "VLG"}, {"BE14", "WAL"}, {"BE15", "BRU"}}

    ''' <summary>
    ''' Opens the template for bracket size TypTb (8, 16, 32 or 64) in a new Word instance, fills
    ''' its shapes from tbw, then shows Word. If the template file is missing or opening throws, a
    ''' message is shown and the new Word instance is quit without saving before returning.
    ''' </summary>
    Sub AfficheTABWORD(ByVal tbw() As String, ByVal TypTb As Integer)
        Dim st As String = My.Application.Info.DirectoryPath & "\Tables"
        Dim i, j, k As Integer
        Dim Continu As Boolean
        Dim pro() As System.Diagnostics.Process
        Dim pro2() As System.Diagnostics.Process
        ' Process snapshot taken before Word starts, so the WINWORD process created by this call
        ' can be told apart from any that were already running.
        pro = System.Diagnostics.Process.GetProcesses()

        AppWord = New Word.Application
        j = 0

        Try
            Select Case TypTb
                Case 128
                Case 64
                    If My.Computer.FileSystem.FileExists(st & "\DocTab64.doc") = False Then
                        ' Shows the text TabLangCur(224) followed by the missing path, then quits
                        ' the Word instance just created before leaving.
                        MsgBox(TabLangCur(224) & st & "\DocTab64.doc")
                        CType(AppWord, Word._Application).Quit(Word.WdSaveOptions.wdDoNotSaveChanges)
                        Exit Sub
                    End If
                    ' Documents.Add builds a new, invisible document from the template, so the
                    ' template file itself is not written to.
                    MonDoc = AppWord.Documents.Add(Template:=st & "\DocTab64.doc", _
                            NewTemplate:=False, Visible:=False)

                Case 32
                    If My.Computer.FileSystem.FileExists(st & "\DocTab32.doc") = False Then
                        MsgBox(TabLangCur(224) & st & "\DocTab32.doc")
                        CType(AppWord, Word._Application).Quit(Word.WdSaveOptions.wdDoNotSaveChanges)
                        Exit Sub
                    End If
                    MonDoc = AppWord.Documents.Add(st & "\DocTab32.doc", False, , False)
                Case 16
                    If My.Computer.FileSystem.FileExists(st & "\DocTab16.doc") = False Then
                        MsgBox(TabLangCur(224) & st & "\DocTab16.doc")
                        CType(AppWord, Word._Application).Quit(Word.WdSaveOptions.wdDoNotSaveChanges)
                        Exit Sub
                    End If
                    MonDoc = AppWord.Documents.Add(st & "\DocTab16.doc", False, , False)
                Case 8
                    If My.Computer.FileSystem.FileExists(st & "\DocTab8.doc") = False Then
                        MsgBox(TabLangCur(224) & st & "\DocTab8.doc")
                        CType(AppWord, Word._Application).Quit(Word.WdSaveOptions.wdDoNotSaveChanges)
                        Exit Sub
                    End If
                    MonDoc = AppWord.Documents.Add(st & "\DocTab8.doc", False, , False)
            End Select
            MonDoc.Activate()
        Catch ex As Exception
            MsgBox(ex.Message)
            CType(AppWord, Word._Application).Quit(Word.WdSaveOptions.wdDoNotSaveChanges)
            Exit Sub
        End Try

        'Recherche du processus WINWORD qui n'existait pas avant l'ouverture
        pro2 = System.Diagnostics.Process.GetProcesses()
        ' Takes the first WINWORD process whose Id is absent from the earlier snapshot and stores
        ' that Id in procId; if every WINWORD process was already running, procId keeps its
        ' previous value.
        For k = 0 To pro2.GetUpperBound(0)
            If pro2(k).ProcessName = "WINWORD" Then
                Continu = True
                For i = 0 To pro.GetUpperBound(0)
                    If pro(i).ProcessName = "WINWORD" Then
                        If pro2(k).Id = pro(i).Id Then
                            Continu = False
                            Exit For
                        End If
                    End If
                Next
                If Continu = True Then
                    procId = pro2(k).Id
                    Exit For
                End If
            End If
        Next


        Select Case TypTb
            Case 128

            Case 64
                ' Must run after MonDoc is set: it rebuilds the shape name list in ascending id
                ' order, and tbw(i) is then written to shape i - 1 of that list. tbw(0) is never
                ' read.
                chargeTabCorrespondance()
                For i = 1 To UBound(tbw)
                    Select Case i 'joueursa placer
                        ' Entries 1 to 64 get a flag whose three-letter code sits 145 places
                        ' later, e.g. tbw(1) takes its code from tbw(146) and tbw(64) from
                        ' tbw(209). Every name is cut to 20 characters by Mid.
                        Case 1 To 64 '1re colonne
                            Insère_IMage_Et_TEXte_Dans_Première_Colonne _
                            (strPathPays2lettres(tbw(i + 145)), Mid(tbw(i), 1, 20), TabCorrespondanceShapes(i - 1), 7, 13)
                        ' Entries 138 to 145 take their flag code 72 places later, from tbw(210)
                        ' to tbw(217); every other entry is written as text only.
                        Case 138 To 145 ' 8 noms
                            Insère_IMage_Et_TEXte_Dans_Podium(strPathPays2lettres(tbw(i + 72)), Mid(tbw(i), 1, 20), _
                                             TabCorrespondanceShapes(i - 1), 9, 13)
                        Case Else
                            Ecrit_Dans_strTBox_strCH(TabCorrespondanceShapes(i - 1), Mid(tbw(i), 1, 20))
                    End Select
                Next

            Case 32
                chargeTabCorrespondance()
                For i = 1 To UBound(tbw)
                    Select Case i
                        ' Same layout for 32: the codes for entries 1 to 32 are tbw(82) to
                        ' tbw(113), and for entries 74 to 81 they are tbw(114) to tbw(121).
                        Case 1 To 32
                            Insère_IMage_Et_TEXte_Dans_Première_Colonne _
                            (strPathPays2lettres(tbw(i + 81)), Mid(tbw(i), 1, 20), TabCorrespondanceShapes(i - 1), 7, 13)
                        Case 74 To 81 ' 8 noms
                            Insère_IMage_Et_TEXte_Dans_Podium(strPathPays2lettres(tbw(i + 40)), Mid(tbw(i), 1, 20), _
                             TabCorrespondanceShapes(i - 1), 9, 13)
                        Case Else
                            Ecrit_Dans_strTBox_strCH(TabCorrespondanceShapes(i - 1), Mid(tbw(i), 1, 20))
                    End Select
                Next
            Case 16
                chargeTabCorrespondance()
                For i = 1 To UBound(tbw)
                    Select Case i
                        ' For 16: codes tbw(50) to tbw(65) serve entries 1 to 16, and tbw(66) to
                        ' tbw(73) serve entries 42 to 49.
                        Case 1 To 16
                            Insère_IMage_Et_TEXte_Dans_Première_Colonne _
                             (strPathPays2lettres(tbw(i + 49)), Mid(tbw(i), 1, 20), TabCorrespondanceShapes(i - 1), 8, 13)
                        Case 42 To 49 ' 8 noms
                            Insère_IMage_Et_TEXte_Dans_Podium(strPathPays2lettres(tbw(i + 24)), Mid(tbw(i), 1, 20), _
                             TabCorrespondanceShapes(i - 1), 9, 13)
                        Case Else
                            Ecrit_Dans_strTBox_strCH(TabCorrespondanceShapes(i - 1), Mid(tbw(i), 1, 20))
                    End Select
                Next
            Case 8
                chargeTabCorrespondance()
                For i = 1 To UBound(tbw)
                    Select Case i
                        ' For 8: codes tbw(34) to tbw(41) serve entries 1 to 8, and tbw(42) to
                        ' tbw(49) serve entries 26 to 33.
                        Case 1 To 8
                            Insère_IMage_Et_TEXte_Dans_Première_Colonne _
                             (strPathPays2lettres(tbw(i + 33)), Mid(tbw(i), 1, 20), TabCorrespondanceShapes(i - 1), 8, 13)
                        Case 26 To 33 ' 8 noms
                            Insère_IMage_Et_TEXte_Dans_Podium(strPathPays2lettres(tbw(i + 16)), Mid(tbw(i), 1, 20), _
                             TabCorrespondanceShapes(i - 1), 9, 13)
                        Case Else
                            Ecrit_Dans_strTBox_strCH(TabCorrespondanceShapes(i - 1), Mid(tbw(i), 1, 20))
                    End Select
                Next
        End Select
        Try

            ' The Word window is shown only after all shapes are filled; a failure here is
            ' reported but not rethrown.
            AppWord.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Finds the first row whose three-letter code equals ch3, ignoring case, and returns the full
    ''' path of Resources\&lt;two-letter code in lower case&gt;.gif under the application folder.
    ''' Example: "fra" matches {"FR","FRA"} and gives ...\Resources\fr.gif. With no match the result
    ''' stays Nothing.
    ''' </summary>
    Function strPathPays2lettres(ByVal ch3 As String) As String
        Dim i As Integer = 0
        For i = 0 To UBound(TabBi_2_lettres_3_lettres_CodesPays)
            Dim st As String = TabBi_2_lettres_3_lettres_CodesPays(i, 1)
            If UCase(st) = UCase(ch3) Then
                strPathPays2lettres = System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\Resources\" & _
                TabBi_2_lettres_3_lettres_CodesPays(i, 0).ToLower & ".gif")
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Collects each shape whose text starts with "id", storing the digits of that text as its
    ''' index and the shape name beside it, then sorts both arrays together by index. Example: shape
    ''' S1 with text "id12" and shape S2 with text "id3" give indices {3, 12} and names {S2, S1}. If
    ''' no shape qualifies, the arrays keep their earlier contents.
    ''' </summary>
    Private Sub chargeTabCorrespondance()
        Dim idx As Integer = -1
        For Each shp As Word.Shape In MonDoc.Shapes
            If shp.TextFrame.HasText <> 0 Then
                Dim st As String = shp.TextFrame.TextRange.Text.ToString
                If Mid(st, 1, 2) = "id" Then
                    idx = idx + 1
                    ' ReDim Preserve to the running count starts the arrays over from this call's
                    ' shapes, so entries left from an earlier document beyond the new count are
                    ' dropped.
                    ReDim Preserve TabCorrespondanceIndex(idx), TabCorrespondanceShapes(idx)
                    ' Val turns the digit string into a number; text with no digits after "id"
                    ' gives 0.
                    TabCorrespondanceIndex(idx) = Val(strQueDesChiffres(shp.TextFrame.TextRange.Text.ToString))
                    TabCorrespondanceShapes(idx) = shp.Name
                End If
            End If
        Next
        ' Array.Sort with a keys array reorders the names in step with their ids.
        Array.Sort(TabCorrespondanceIndex, TabCorrespondanceShapes)
    End Sub
    ''' <summary>
    ''' Renames each matching shape to the digits of its "id" text; any rename that throws is
    ''' ignored by the empty Catch.
    ''' </summary>
    Private Sub Renomme()
        Dim stg As String

        For Each shp As Word.Shape In MonDoc.Shapes
            If TypeOf shp Is Word.TextFrame Then
                stg = shp.TextFrame.TextRange.Text.ToString
                stg = strQueDesChiffres(stg)
                Try
                    shp.Name = stg

                Catch ex As Exception
                End Try
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the digits found after the leading "id", in order, e.g. "id1a2" gives "12" and
    ''' "id17" followed by a paragraph mark gives "17". Text not starting with "id" gives an empty
    ''' string.
    ''' </summary>
    Private Function strQueDesChiffres(ByVal stg As String) As String
        Dim i As Integer = 0
        Dim ch As String = ""
        strQueDesChiffres = ""
        ' Mid returns up to two characters, so this matches only when stg is exactly "-", which is
        ' returned as it is.
        If Mid(stg, 1, 2) = "-" Then
            Return stg
        End If

        If Mid(stg, 1, 2) = "id" Then
            For i = 3 To Len(stg)
                ch = Mid(stg, i, 1)
                If InStr("1234567890", ch) <> 0 Then
                    strQueDesChiffres = strQueDesChiffres & ch
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' Starting from imtch, steps forward until row imtch + 1 of TbId has two real names in the
    ''' controls named by columns 1 and 3, and returns the imtch of that step. A name counts as
    ''' absent when it is the dashed placeholder or "XXXXX". Each step leaves the texts it read in
    ''' SePrépareRouge and SePrépareBlanc. Example: if row 6 holds "XXXXX" and row 7 holds two
    ''' names, a call with 5 returns 6, and the caller's kk + 2 gives 8, the 1-based number of row
    ''' 7.
    ''' </summary>
    Private Function imatchA2Combattants _
        (ByVal imtch As Integer, ByVal TbId(,) As Integer, ByVal Maxlimit As Integer, ByVal frm As Object) As Integer
        Dim i1 As Boolean = True
        Dim i2 As Boolean = True

        Dim frmName As String = frm.name
        Dim frmNewTemp As Object

        ' From here on FrmTempPublic2 holds the form being searched; once the search on
        ' FormTABINT128B goes past row 124, it switches to FormTABINT128.
        FrmTempPublic2 = frm
        frmNewTemp = FormTABINT128
        Try
Recommence:
            If FrmTempPublic2.name = "FormTABINT128B" And imtch + 1 > 124 Then FrmTempPublic2 = frmNewTemp

            If RenvoieCtrl(TbId(imtch + 1, 1), FrmTempPublic2).Text = "- - - - - - - - - - - - - - - - -" _
                Or RenvoieCtrl(TbId(imtch + 1, 1), FrmTempPublic2).Text = "XXXXX" Then i1 = False
            If RenvoieCtrl(TbId(imtch + 1, 3), FrmTempPublic2).Text = "- - - - - - - - - - - - - - - - -" _
                Or RenvoieCtrl(TbId(imtch + 1, 3), FrmTempPublic2).Text = "XXXXX" Then i2 = False
            SePrépareRouge = RenvoieCtrl(TbId(imtch + 1, 1), FrmTempPublic2).Text
            SePrépareBlanc = RenvoieCtrl(TbId(imtch + 1, 3), FrmTempPublic2).Text

            If i1 And i2 Then
                Return imtch
            Else
                i1 = True : i2 = True
                imtch = imtch + 1
            End If
            ' The search stops once imtch passes Maxlimit - 1, and the imtch returned then does
            ' not point at a row with two names. An exception, such as a row beyond TbId, is shown
            ' and the current imtch is returned.
            If imtch <= Maxlimit - 1 Then
                GoTo Recommence
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return imtch
    End Function
#Region "Match Tableau ÏATIF à 128"
    ''' <summary>
    ''' Plays match MatchN, whose row in TbInd is MatchN - 1: columns 1 and 3 give the red and white
    ''' name boxes, and columns 5 and 6 give the winner and score boxes. Before scoring, it records
    ''' the next two playable matches in NumMatch2 and NumMatch3 with their names. When one side is
    ''' a placeholder, the other side wins without a scoreboard; when both are, the winner is the
    ''' dashed placeholder. A cancelled match leaves the boxes untouched.
    ''' </summary>
    Sub LanceMatchINT128(ByVal MatchN As Integer, ByRef frm As Object, ByVal frmRep As Object, ByVal TbInd(,) As Integer)
        Dim val1, val2 As String
        Dim ii, kk As Integer
        Dim txtRouge As Control
        Dim txtBlanc As Control
        Dim def1, def2 As Boolean

        ii = MatchN - 1

        txtRouge = RenvoieCtrl(TbInd(ii, 1), frm)
        txtBlanc = RenvoieCtrl(TbInd(ii, 3), frm)

        NomduRouge = txtRouge.Text
        If NomduRouge <> "- - - - - - - - - - - - - - - - -" Then


            ' The names handed to the scoring forms carry "-" and the competitor's extension from
            ' the gTab records, e.g. "MARTIN" becomes "MARTIN-FRA"; a name with no record gets a
            ' bare trailing "-".
            NomduRouge = NomduRouge & "-" & str_Récupère_EXT_Dans_ENREG_frmName_strNom(frm.name, txtRouge.Text)


        End If
        NomDuBlanc = txtBlanc.Text


        If NomDuBlanc <> "- - - - - - - - - - - - - - - - -" Then


            NomDuBlanc = NomDuBlanc & "-" & str_Récupère_EXT_Dans_ENREG_frmName_strNom(frm.name, txtBlanc.Text)


        End If
        NumMatch = CStr(MatchN)
        NumMatch2 = 0

        ' Only a row before the last one can have a following match; with Maxlimit 63 the search
        ' looks no further than row 63.
        If ii < UBound(TbInd) Then
            kk = imatchA2Combattants(ii, TbInd, 63, frm)
            ' kk is one below the row found, so kk + 2 is that row's 1-based match number.
            NumMatch2 = kk + 2
        Else
            SePrépareRouge = ""
            SePrépareBlanc = ""
        End If

        ' The lookahead runs a second time from NumMatch2 to find the match after it. Its names go
        ' to the "3" variables, and the first lookahead's names are restored from val1 and val2,
        ' because imatchA2Combattants overwrites them.
        If ii < 130 Then
            val1 = SePrépareRouge
            val2 = SePrépareBlanc
            NumMatch3 = 0
            ii = NumMatch2 - 1
            If ii < UBound(TbInd) Then
                kk = imatchA2Combattants(ii, TbInd, 63, frm)
                NumMatch3 = kk + 2
            Else
                SePrépareRouge = ""
                SePrépareBlanc = ""
            End If
            SePrépareRouge3 = SePrépareRouge
            SePrépareBlanc3 = SePrépareBlanc

            SePrépareRouge = val1
            SePrépareBlanc = val2
        End If

        ' An empty box on either side ends the call here with nothing written.
        If Trim(NomduRouge) = "" Or _
            Trim(NomDuBlanc) = "" Then
            Exit Sub
        End If


        ' def1 and def2 are True for a real competitor and False for the dashed placeholder or
        ' "XXXXX".
        Select Case Trim(NomduRouge)
            Case "- - - - - - - - - - - - - - - - -", "XXXXX"
                def1 = False
            Case Else
                def1 = True
        End Select
        Select Case Trim(NomDuBlanc)
            Case "- - - - - - - - - - - - - - - - -", "XXXXX"
                def2 = False
            Case Else
                def2 = True
        End Select

        'Competiteur ou SANS NOM ?
        If def1 And def2 Then
            ' For the 128 forms, FormAppel sees the names (which already carry their extension)
            ' and the SePrépare names with their extension appended. The names are restored
            ' afterwards, while the SePrépare names keep the extension.
            Select Case frm.name
                Case "FormTABINT128", "FormTABINT128A", "FormTABINT128B"
                    Dim SauvR, SauvB As String
                    Dim frmmatch As FormAppel
                    SauvR = NomduRouge
                    SauvB = NomDuBlanc
                    Dim SauvRBis, SauvBBis As String
                    SauvRBis = SePrépareRouge & "-" & str_Récupère_EXT_Dans_ENREG_frmName_strNom(frm.name, SePrépareRouge)
                    SauvBBis = SePrépareBlanc & "-" & str_Récupère_EXT_Dans_ENREG_frmName_strNom(frm.name, SePrépareBlanc)
                    frmmatch = New FormAppel
                    frmmatch.ShowDialog()
                    frmmatch.Dispose()
                    NomDuBlanc = SauvB
                    NomduRouge = SauvR
                    SePrépareRouge = SauvRBis
                    SePrépareBlanc = SauvBBis
                Case Else
                    Dim frmmatch As New FormAppel
                    frmmatch.ShowDialog()
                    frmmatch.Dispose()
            End Select

            ' gTab(5) chooses the scoring form: 1 opens one of three JUDO forms picked by
            ' boolJudoNouvRegle and Scoreboard_Judo_Clavier, 2 FormMatchDuoDéc1024, 3 a Fighting
            ' form picked by ScoreboardFigth, and 4 FormMatchNewaza1024; any other value opens
            ' none.
            Select Case gTab(5)
                Case 1
                    Dim frmmatchJudo As Form
                    Dim jud As Boolean = boolJudoNouvRegle
                    If Not jud Then
                        frmmatchJudo = New FormMatchJUDO1024
                    Else
                        Dim Jud1024clavier As Boolean = Scoreboard_Judo_Clavier
                        If Jud1024clavier Then
                            frmmatchJudo = New FormMatchJUDO1024CLAV
                        Else
                            frmmatchJudo = New FormMatchJUDO1024TER
                        End If
                    End If

                    frmmatchJudo.ShowDialog()
                    frmmatchJudo.Dispose()
                Case 2
                    Dim frmmatchDuoDec As New FormMatchDuoDéc1024
                    frmmatchDuoDec.ShowDialog()
                    frmmatchDuoDec.Dispose()
                Case 3
                    Select Case ScoreboardFigth
                        Case "FR"

                            Dim frmmatchFIGHTING As New FormMatchFighting1024
                            frmmatchFIGHTING.ShowDialog()
                            frmmatchFIGHTING.Dispose()
                        Case Else
                            Dim frmmatchFIGHTING As New FormMatchFightingBIS
                            frmmatchFIGHTING.ShowDialog()
                            frmmatchFIGHTING.Dispose()
                    End Select
                Case 4
                    Dim frmmatchNewaza As New FormMatchNewaza1024
                    frmmatchNewaza.ShowDialog()
                    frmmatchNewaza.Dispose()

            End Select

            ' A cancelled match clears the flag for the next call and leaves the row's result
            ' boxes as they were.
            If MatchAnnulé Then
                MatchAnnulé = False
                Exit Sub
            End If


            ' When the scoring form names either side as winner and the loser's points end in "X",
            ' the loser is recorded as "XXXXX"; this check runs only for gTab(5) values 1, 3 and
            ' 4. A winner matching neither name passes through unchanged.
            Select Case NomDuVainqueur
                Case NomDuBlanc
                    If gTab(5) = "1" Or gTab(5) = "3" Or gTab(5) = "4" Or gTab(5) = "4" Then
                        If Mid(PointsDuPerdant, Len(PointsDuPerdant), 1) = "X" Then NomDuPerdant = "XXXXX"
                    End If
                    NomDuVainqueur = NomDuBlanc
                Case NomduRouge
                    If gTab(5) = "1" Or gTab(5) = "3" Or gTab(5) = "4" Or gTab(5) = "4" Then
                        If Mid(PointsDuPerdant, Len(PointsDuPerdant), 1) = "X" Then NomDuPerdant = "XXXXX"
                    End If
                    NomDuVainqueur = NomduRouge

            End Select
        Else
            ' Select Case True takes the first true case: with both placeholders the first branch
            ' applies; otherwise the side with a real name wins, and both scores become "xxxxx".
            Select Case True
                Case (Not def1) And (Not def2)
                    NomDuPerdant = "XXXXX"
                    NomDuVainqueur = "- - - - - - - - - - - - - - - - -"

                Case def2
                    NomDuPerdant = NomduRouge
                    NomDuVainqueur = NomDuBlanc
                Case def1
                    NomDuPerdant = NomDuBlanc
                    NomDuVainqueur = NomduRouge


            End Select

            PointsDuVainqueur = "xxxxx"
            PointsDuPerdant = "xxxxx"
        End If

        ' str_Nam_SansEXT cuts at the first "-". The dash placeholder is therefore kept as it is,
        ' and a winner matching one of the two names is taken from that competitor's box.
        Select Case NomDuVainqueur
            Case "- - - - - - - - - - - - - - - - -"
            Case NomduRouge
                ' This must run before txtRouge and txtBlanc are repointed to the result boxes
                ' below, since it reads the competitor boxes.
                NomDuVainqueur = txtRouge.Text
            Case NomDuBlanc
                NomDuVainqueur = txtBlanc.Text
            Case Else
                NomDuVainqueur = str_Nam_SansEXT(NomDuVainqueur)
        End Select
        ' The loser also loses its extension; "XXXXX" has no "-" and is kept whole.
        NomDuPerdant = str_Nam_SansEXT(NomDuPerdant)


        ii = MatchN - 1
        ' Column 5 of the row receives the winner name, and column 6 receives "winner points /
        ' loser points", e.g. "xxxxx / xxxxx" after a bye.
        txtRouge = RenvoieCtrl(TbInd(ii, 5), frm)
        txtRouge.Text = NomDuVainqueur
        txtBlanc = RenvoieCtrl(TbInd(ii, 6), frm)
        txtBlanc.Text = PointsDuVainqueur & " / " & PointsDuPerdant

        'maintenant mis à jour pour AUSSI le tableau global
        SauvegardeDuFichierChp()

    End Sub
    ''' <summary>
    ''' Returns the part before the first "-", e.g. "DUPONT-FRA" gives "DUPONT" and "A-B-C" gives
    ''' "A"; a name without "-" comes back whole.
    ''' </summary>
    Private Function str_Nam_SansEXT(ByVal Nam As String) As String
        Dim tb() As String = Split(Nam, "-", , CompareMethod.Binary)
        If UBound(tb) > 0 Then
            Return tb(0)
        Else
            Return Nam
        End If


    End Function

    ''' <summary>
    ''' Copies the 131 x 4 results into gTab(900) to gTab(1423): row i, column c goes to gTab(900 +
    ''' 4 * i + c).
    ''' </summary>
    Sub SauveResultsTABINT128DsgTab()

        Dim indxDg As Integer = 0
        Dim i As Integer

        For i = 0 To UBound(TABINT128Rresults)
            Moduletestparam.gTab(900 + indxDg) = TABINT128Rresults(i, 0)
            Moduletestparam.gTab(900 + indxDg + 1) = TABINT128Rresults(i, 1)
            Moduletestparam.gTab(900 + indxDg + 2) = TABINT128Rresults(i, 2)
            Moduletestparam.gTab(900 + indxDg + 3) = TABINT128Rresults(i, 3)
            indxDg += 4

        Next
    End Sub
    ''' <summary>
    ''' Searches text controls 1 to 64 of FormTABINT128A, then of FormTABINT128B, for an exact match
    ''' of Nm, and returns the text of the control numbered 145 higher on the same form. For
    ''' example, a name in control 10 returns the text of control 155. Returns "" if neither form
    ''' holds the name.
    ''' </summary>
    Function strRecupèreTABINT128_EXT(ByVal Nm As String) As String

        Dim i As Integer
        Dim T As Boolean
        i = 1
        Do
            T = RenvoieCtrlTEXT(i, FormTABINT128A).Text = Nm
            If T Then
                Return RenvoieCtrlTEXT(i + 145, FormTABINT128A).Text

            End If
            i = i + 1
        Loop Until i > 64

        i = 1
        Do
            T = RenvoieCtrlTEXT(i, FormTABINT128B).Text = Nm
            If T Then
                Return RenvoieCtrlTEXT(i + 145, FormTABINT128B).Text

            End If
            i = i + 1
        Loop Until i > 64
        Return ""
    End Function
    ''' <summary>
    ''' Returns the first TextBox in TabCtrls128 whose name yields ID through ExtrNb, or Nothing if
    ''' none does.
    ''' </summary>
    Function CtrlDeMain128(ByVal ID As Integer) As Control
        Dim ctrl As Control

        For Each ctrl In TabCtrls128
            If TypeOf ctrl Is TextBox And ExtrNb(ctrl.Name) = ID Then
                Return ctrl
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Same search over the direct controls of FormTABINT128A; controls nested inside containers
    ''' are not visited.
    ''' </summary>
    Function CtrlDeMain128A(ByVal ID As Integer) As Control
        Dim ctrl As Control
        For Each ctrl In FormTABINT128A.Controls
            If TypeOf ctrl Is TextBox And ExtrNb(ctrl.Name) = ID Then
                Return ctrl
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Same search over the direct controls of FormTABINT128B.
    ''' </summary>
    Function CtrlDeMain128B(ByVal ID As Integer) As Control
        Dim ctrl As Control
        For Each ctrl In FormTABINT128B.Controls
            If TypeOf ctrl Is TextBox And ExtrNb(ctrl.Name) = ID Then
                Return ctrl
            End If
        Next
        Return Nothing
    End Function
#End Region


    ''' <summary>
    ''' Returns the extension stored for strnom in the gTab records. Any extension already on strnom
    ''' is cut off first. The number of records checked follows the form name: 8, 16, 32, 64 or 128,
    ''' with an inclusive bound, so 128 checks gTab(10) to gTab(138). Both sides are trimmed, e.g.
    ''' record "MARTIN - FRA" and strnom "MARTIN-BEL" give "FRA". An unknown form name checks only
    ''' gTab(10); no match gives "".
    ''' </summary>
    Function str_Récupère_EXT_Dans_ENREG_frmName_strNom(ByVal frmName As String, ByVal strnom As String) As String

        Dim i As Integer
        Dim j As Integer = 0
        Dim ts() As String
        Dim C As String = strnom

        ts = Split(strnom, "-", , CompareMethod.Binary)
        If UBound(ts) > 0 Then
            C = ts(0)
        End If

        Select Case frmName
            Case "FormTABINT8"
                j = 8
            Case "FormTABINT16"
                j = 16
            Case "FormTABINT32"
                j = 32
            Case "FormTABINT64"
                j = 64
            Case "FormTABINT128", "FormTABINT128A", "FormTABINT128B"
                j = 128
        End Select


        For i = 10 To 10 + j
            ts = Split(gTab(i), "-", , CompareMethod.Binary)
            If UBound(ts) > 0 Then
                If Trim(ts(0)) = Trim(C) Then
                    Return Trim(ts(1))
                End If
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Same lookup, with the record count taken from the first set flag among TypTabR86,
    ''' TypTabR166, TypTabR326 and TypTabR646, in that order; with no flag set, only gTab(10) is
    ''' checked. It returns the name and extension rejoined with "-", untrimmed, and drops anything
    ''' after a second "-".
    ''' </summary>
    Function str_Récupère_NomPlusEXT_Dans_ENREG_strNom(ByVal strnom As String) As String
        Dim i As Integer
        Dim j As Integer = 0
        Dim ts() As String
        Dim C As String = strnom

        ts = Split(strnom, "-", , CompareMethod.Binary)
        If UBound(ts) > 0 Then C = ts(0)

        If TypTabR86 Then
            j = 8
        ElseIf TypTabR166 Then
            j = 16
        ElseIf TypTabR326 Then
            j = 32
        ElseIf TypTabR646 Then
            j = 64
        End If

        For i = 10 To 10 + j
            ts = Split(gTab(i), "-", , CompareMethod.Binary)
            If UBound(ts) > 0 Then
                If Trim(ts(0)) = Trim(C) Then

                    Return ts(0) & "-" & ts(1)
                End If
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Fixed scan of gTab(10) to gTab(137), comparing the name part exactly and untrimmed, and
    ''' returning the stored extension as is, or "" when nothing matches.
    ''' </summary>
    Function str_EXT_De_ChName_Dans_ENREG(ByVal ChName As String) As String

        Dim i As Integer


        Dim tsP() As String
        Dim ts() As String

        tsP = Split(ChName, "-", , CompareMethod.Binary)
        If UBound(tsP) > 0 Then
            ChName = tsP(0)

        End If

        For i = 10 To 137
            ts = Split(gTab(i), "-", , CompareMethod.Binary)
            If UBound(ts) > 0 And ts(0) = ChName Then

                Return ts(1)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Wraps isInstalled for the WORD entry of ModInit.MSApplications.
    ''' </summary>
    Function boolIsInstalledWord() As Boolean
        If isInstalled(ModInit.MSApplications.WORD) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Reports whether the com.sun.star.ServiceManager COM class can be created; any exception from
    ''' CreateObject, such as for an unregistered class, gives False.
    ''' </summary>
    Function boolIsInstalledOOo() As Boolean
        Dim oServiceManager As Object

        Try
            oServiceManager = CreateObject("com.sun.star.ServiceManager")
            Return True
        Catch
            Return False
        End Try

    End Function

End Module
