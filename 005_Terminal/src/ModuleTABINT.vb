' Holds the shared tables and lookup helpers behind the 128-entry screens, whose entries are
' spread over FormTABINT128A and FormTABINT128B. Text boxes are found by the number that ExtrNb
' pulls from their names, and several helpers read them through RenvoieCtrl or RenvoieCtrlTEXT.
' imatchA2Combattants walks a table of control ids until a row has both its red and white boxes
' filled. It leaves its choice in the globals FrmTempPublic2, SePrépareRouge and SePrépareBlanc.
' Results are copied into gTab from slot 900. Names are matched against the "name-suffix" entries
' kept in gTab from slot 10 onward.
Option Explicit On
Imports System.IO

Module ModuleTABINT
    ''' <summary>
    ''' One row per result (131 rows, 0 to 130) and four string columns, which
    ''' SauveResultsTABINT128DsgTab reads in this order: red string, white string, red score, white
    ''' score.
    ''' </summary>
    Public TABINT128Rresults(0 To 130, 0 To 3) As String
    ''' <summary>
    ''' A fixed table of 131 rows of 8 integers, the same row count as TABINT128Rresults.
    ''' </summary>
    Public TABINT128AvanceText(,) As Integer = {
        {1, 1, 146, 2, 147, 65, 218, 0}, {1, 3, 148, 4, 149, 66, 219, 0}, {1, 5, 150, 6, 151, 67, 220, 0}, {1, 7, 152, 8, 153, 68, 221, 0},
        {1, 9, 154, 10, 155, 69, 222, 0}, {1, 11, 156, 12, 157, 70, 223, 0}, {1, 13, 158, 14, 159, 71, 224, 0}, {1, 15, 160, 16, 161, 72, 225, 0},
        {1, 17, 162, 18, 163, 73, 226, 0}, {1, 19, 164, 20, 165, 74, 227, 0}, {1, 21, 166, 22, 167, 75, 228, 0}, {1, 23, 168, 24, 169, 76, 229, 0},
        {1, 25, 170, 26, 171, 77, 230, 0}, {1, 27, 172, 28, 173, 78, 231, 0}, {1, 29, 174, 30, 175, 79, 232, 0}, {1, 31, 176, 32, 177, 80, 233, 0},
        {1, 33, 178, 34, 179, 81, 234, 0}, {1, 35, 180, 36, 181, 82, 235, 0}, {1, 37, 182, 38, 183, 83, 236, 0}, {1, 39, 184, 40, 185, 84, 237, 0},
        {1, 41, 186, 42, 187, 85, 238, 0}, {1, 43, 188, 44, 189, 86, 239, 0}, {1, 45, 190, 46, 191, 87, 240, 0}, {1, 47, 192, 48, 193, 88, 241, 0},
        {1, 49, 194, 50, 195, 89, 242, 0}, {1, 51, 196, 52, 197, 90, 243, 0}, {1, 53, 198, 54, 199, 91, 244, 0}, {1, 55, 200, 56, 201, 92, 245, 0},
        {1, 57, 202, 58, 203, 93, 246, 0}, {1, 59, 204, 60, 205, 94, 247, 0}, {1, 61, 206, 62, 207, 95, 248, 0}, {1, 63, 208, 64, 209, 96, 249, 0},
        {2, 1, 146, 2, 147, 65, 218, 0}, {2, 3, 148, 4, 149, 66, 219, 0}, {2, 5, 150, 6, 151, 67, 220, 0}, {2, 7, 152, 8, 153, 68, 221, 0},
        {2, 9, 154, 10, 155, 69, 222, 0}, {2, 11, 156, 12, 157, 70, 223, 0}, {2, 13, 158, 14, 159, 71, 224, 0}, {2, 15, 160, 16, 161, 72, 225, 0},
        {2, 17, 162, 18, 163, 73, 226, 0}, {2, 19, 164, 20, 165, 74, 227, 0}, {2, 21, 166, 22, 167, 75, 228, 0}, {2, 23, 168, 24, 169, 76, 229, 0},
        {2, 25, 170, 26, 171, 77, 230, 0}, {2, 27, 172, 28, 173, 78, 231, 0}, {2, 29, 174, 30, 175, 79, 232, 0}, {2, 31, 176, 32, 177, 80, 233, 0},
        {2, 33, 178, 34, 179, 81, 234, 0}, {2, 35, 180, 36, 181, 82, 235, 0}, {2, 37, 182, 38, 183, 83, 236, 0}, {2, 39, 184, 40, 185, 84, 237, 0},
        {2, 41, 186, 42, 187, 85, 238, 0}, {2, 43, 188, 44, 189, 86, 239, 0}, {2, 45, 190, 46, 191, 87, 240, 0}, {2, 47, 192, 48, 193, 88, 241, 0},
        {2, 49, 194, 50, 195, 89, 242, 0}, {2, 51, 196, 52, 197, 90, 243, 0}, {2, 53, 198, 54, 199, 91, 244, 0}, {2, 55, 200, 56, 201, 92, 245, 0},
        {2, 57, 202, 58, 203, 93, 246, 0}, {2, 59, 204, 60, 205, 94, 247, 0}, {2, 61, 206, 62, 207, 95, 248, 0}, {2, 63, 208, 64, 209, 96, 249, 0},
        {1, 65, 0, 66, 0, 97, 250, 0}, {1, 67, 0, 68, 0, 98, 251, 0}, {1, 69, 0, 70, 0, 99, 252, 0}, {1, 71, 0, 72, 0, 100, 253, 0},
        {1, 73, 0, 74, 0, 101, 254, 0}, {1, 75, 0, 76, 0, 102, 255, 0}, {1, 77, 0, 78, 0, 103, 256, 0}, {1, 79, 0, 80, 0, 104, 257, 0},
        {1, 81, 0, 82, 0, 105, 258, 0}, {1, 83, 0, 84, 0, 106, 259, 0}, {1, 85, 0, 86, 0, 107, 260, 0}, {1, 87, 0, 88, 0, 108, 261, 0},
        {1, 89, 0, 90, 0, 109, 262, 0}, {1, 91, 0, 92, 0, 110, 263, 0}, {1, 93, 0, 94, 0, 111, 264, 0}, {1, 95, 0, 96, 0, 112, 265, 0},
        {2, 65, 0, 66, 0, 97, 250, 0}, {2, 67, 0, 68, 0, 98, 251, 0}, {2, 69, 0, 70, 0, 99, 252, 0}, {2, 71, 0, 72, 0, 100, 253, 0},
        {2, 73, 0, 74, 0, 101, 254, 0}, {2, 75, 0, 76, 0, 102, 255, 0}, {2, 77, 0, 78, 0, 103, 256, 0}, {2, 79, 0, 80, 0, 104, 257, 0},
        {2, 81, 0, 82, 0, 105, 258, 0}, {2, 83, 0, 84, 0, 106, 259, 0}, {2, 85, 0, 86, 0, 107, 260, 0}, {2, 87, 0, 88, 0, 108, 261, 0},
        {2, 89, 0, 90, 0, 109, 262, 0}, {2, 91, 0, 92, 0, 110, 263, 0}, {2, 93, 0, 94, 0, 111, 264, 0}, {2, 95, 0, 96, 0, 112, 265, 0},
        {1, 97, 0, 98, 0, 113, 266, 0}, {1, 99, 0, 100, 0, 114, 267, 0}, {1, 101, 0, 102, 0, 115, 268, 0}, {1, 103, 0, 104, 0, 116, 269, 0},
        {1, 105, 0, 106, 0, 117, 270, 0}, {1, 107, 0, 108, 0, 118, 271, 0}, {1, 109, 0, 110, 0, 119, 272, 0}, {1, 111, 0, 112, 0, 120, 273, 0},
        {2, 97, 0, 98, 0, 113, 266, 0}, {2, 99, 0, 100, 0, 114, 267, 0}, {2, 101, 0, 102, 0, 115, 268, 0}, {2, 103, 0, 104, 0, 116, 269, 0},
        {2, 105, 0, 106, 0, 117, 270, 0}, {2, 107, 0, 108, 0, 118, 271, 0}, {2, 109, 0, 110, 0, 119, 272, 0}, {2, 111, 0, 112, 0, 120, 273, 0},
        {1, 113, 0, 114, 0, 121, 274, 0}, {1, 115, 0, 116, 0, 122, 275, 0}, {1, 117, 0, 118, 0, 123, 276, 0}, {1, 119, 0, 120, 0, 124, 277, 0},
        {2, 113, 0, 114, 0, 121, 274, 0}, {2, 115, 0, 116, 0, 122, 275, 0}, {2, 117, 0, 118, 0, 123, 276, 0}, {2, 119, 0, 120, 0, 124, 277, 0},
        {1, 121, 0, 122, 0, 125, 278, 16}, {1, 123, 0, 124, 0, 126, 279, 17}, {2, 121, 0, 122, 0, 125, 278, 18}, {2, 123, 0, 124, 0, 126, 279, 19},
        {0, 16, 0, 17, 0, 20, 57, 0}, {0, 18, 0, 19, 0, 22, 58, 0}, {0, 9, 0, 10, 0, 13, 54, 0}, {0, 11, 0, 12, 0, 14, 55, 0},
        {0, 20, 0, 21, 0, 24, 59, 0}, {0, 22, 0, 23, 0, 25, 60, 0}, {0, 13, 0, 14, 0, 15, 56, 0}
    }

    'la table de correspondance entre les indexes lors d'un match
    Public TabCorrespondanceIndex() As Integer
    'et la correspondance du shape tabNiveaux qui porte le texte des bénéficiaires et jeu d'essai
    Public TabCorrespondanceShapes() As String
    Dim idxTbCorr As Integer = 0
    Dim NamTest As String

    Dim idd As Integer = 0
    Public ProcId As Object = 0
    Dim env As String = My.Application.Info.DirectoryPath
    'tab des codes 2 lettres et 3 lettres des pays pour création des images
    Dim TabBi_2_lettres_3_lettres_CodesPays(,) As String = {
        {"AL", "ALB"}, {"AQ", "ATA"}, {"DE", "GER"}, {"DZ", "DZA"}, {"AS", "ASM"}, {"AD", "AND"}, {"AO", "AGO"}, {"AG", "ATG"}, {"AZ", "AZE"}, {"AR", "ARG"},
        {"AU", "AUS"}, {"AT", "AUT"}, {"BS", "BHS"}, {"BH", "BHR"}, {"BD", "BGD"}, {"AM", "ARM"}, {"BB", "BRB"}, {"BE", "BEL"}, {"BM", "BMU"}, {"BT", "BTN"},
        {"BO", "BOL"}, {"BA", "BIH"}, {"BW", "BWA"}, {"BV", "BVT"}, {"BR", "BRA"}, {"BZ", "BLZ"}, {"IO", "IOT"}, {"SB", "SLB"}, {"VG", "VGB"}, {"BN", "BRN"},
        {"BG", "BGR"}, {"MM", "MMR"}, {"BI", "BDI"}, {"BY", "BLR"}, {"KH", "KHM"}, {"CM", "CMR"}, {"CA", "CAN"}, {"CV", "CPV"}, {"KY", "CYM"}, {"CF", "CAF"},
        {"LK", "LKA"}, {"TD", "TCD"}, {"CL", "CHL"}, {"CN", "CHN"}, {"TW", "TWN"}, {"CX", "CXR"}, {"CC", "CCK"}, {"CO", "COL"}, {"KM", "COM"}, {"YT", "MYT"},
        {"CG", "COG"}, {"CD", "COD"}, {"CK", "COK"}, {"CR", "CRI"}, {"HR", "HRV"}, {"CU", "CUB"}, {"CY", "CYP"}, {"CZ", "CZE"}, {"BJ", "BEN"}, {"DK", "DEN"},
        {"DK", "DNK"}, {"DM", "DMA"}, {"DO", "DOM"}, {"EC", "ECU"}, {"SV", "SLV"}, {"GQ", "GNQ"}, {"ET", "ETH"}, {"ER", "ERI"}, {"EE", "EST"}, {"FO", "FRO"},
        {"FK", "FLK"}, {"GS", "SGS"}, {"FJ", "FJI"}, {"FI", "FIN"}, {"FR", "FRA"}, {"GF", "GUF"}, {"PF", "PYF"}, {"TF", "ATF"}, {"DJ", "DJI"}, {"GA", "GAB"},
        {"GE", "GEO"}, {"GM", "GMB"}, {"PS", "PSE"}, {"DE", "DEU"}, {"GH", "GHA"}, {"GI", "GIB"}, {"KI", "KIR"}, {"GR", "GRC"}, {"GL", "GRL"}, {"GD", "GRD"},
        {"GP", "GLP"}, {"GU", "GUM"}, {"GT", "GTM"}, {"GN", "GIN"}, {"GY", "GUY"}, {"HT", "HTI"}, {"HM", "HMD"}, {"VA", "VAT"}, {"HN", "HND"}, {"HK", "HKG"},
        {"HU", "HUN"}, {"IS", "ISL"}, {"IN", "IND"}, {"ID", "IDN"}, {"IR", "IRN"}, {"IQ", "IRQ"}, {"IE", "IRL"}, {"IL", "ISR"}, {"IT", "ITA"}, {"CI", "CIV"},
        {"JM", "JAM"}, {"JP", "JPN"}, {"KZ", "KAZ"}, {"JO", "JOR"}, {"KE", "KEN"}, {"KP", "PRK"}, {"KR", "KOR"}, {"KW", "KWT"}, {"KG", "KGZ"}, {"LA", "LAO"},
        {"LB", "LBN"}, {"LS", "LSO"}, {"LV", "LVA"}, {"LR", "LBR"}, {"LY", "LBY"}, {"LI", "LIE"}, {"LT", "LTU"}, {"LU", "LUX"}, {"MO", "MAC"}, {"MG", "MDG"},
        {"MW", "MWI"}, {"MY", "MYS"}, {"MV", "MDV"}, {"ML", "MLI"}, {"MT", "MLT"}, {"MQ", "MTQ"}, {"MR", "MRT"}, {"MU", "MUS"}, {"MX", "MEX"}, {"MC", "MCO"},
        {"MN", "MNG"}, {"MD", "MDA"}, {"MS", "MSR"}, {"MA", "MAR"}, {"MZ", "MOZ"}, {"OM", "OMN"}, {"NA", "NAM"}, {"NR", "NRU"}, {"NP", "NPL"}, {"NL", "NLD"},
        {"AN", "ANT"}, {"AW", "ABW"}, {"NC", "NCL"}, {"VU", "VUT"}, {"NZ", "NZL"}, {"NI", "NIC"}, {"NE", "NER"}, {"NG", "NGA"}, {"NU", "NIU"}, {"NF", "NFK"},
        {"NO", "NOR"}, {"MP", "MNP"}, {"UM", "UMI"}, {"FM", "FSM"}, {"MH", "MHL"}, {"PW", "PLW"}, {"PK", "PAK"}, {"PA", "PAN"}, {"PG", "PNG"}, {"PY", "PRY"},
        {"PE", "PER"}, {"PH", "PHL"}, {"PN", "PCN"}, {"PL", "POL"}, {"PT", "PRT"}, {"GW", "GNB"}, {"TL", "TLS"}, {"PR", "PRI"}, {"QA", "QAT"}, {"RE", "REU"},
        {"RO", "ROU"}, {"RU", "RUS"}, {"RW", "RWA"}, {"SH", "SHN"}, {"KN", "KNA"}, {"AI", "AIA"}, {"LC", "LCA"}, {"PM", "SPM"}, {"VC", "VCT"}, {"SM", "SMR"},
        {"ST", "STP"}, {"SA", "SAU"}, {"SN", "SEN"}, {"SC", "SYC"}, {"SL", "SLE"}, {"SG", "SGP"}, {"SK", "SVK"}, {"VN", "VNM"}, {"SI", "SVN"}, {"SO", "SOM"},
        {"ZA", "ZAF"}, {"ZW", "ZWE"}, {"ES", "ESP"}, {"EH", "ESH"}, {"SD", "SDN"}, {"SR", "SUR"}, {"SZ", "SWZ"}, {"SE", "SWE"}, {"CH", "CHE"}, {"SY", "SYR"},
        {"TJ", "TJK"}, {"TH", "THA"}, {"TG", "TGO"}, {"TK", "TKL"}, {"TO", "TON"}, {"TT", "TTO"}, {"AE", "ARE"}, {"TN", "TUN"}, {"TR", "TUR"}, {"TM", "TKM"},
        {"TC", "TCA"}, {"TV", "TUV"}, {"UG", "UGA"}, {"UA", "UKR"}, {"MK", "MKD"}, {"EG", "EGY"}, {"GB", "GBR"}, {"TZ", "TZA"}, {"US", "USA"}, {"VI", "VIR"},
        {"BF", "BFA"}, {"UY", "URY"}, {"UZ", "UZB"}, {"VE", "VEN"}, {"WF", "WLF"}, {"WS", "WSM"}, {"YE", "YEM"}, {"YU", "YUG"}, {"ZM", "ZMB"}
    }

    ''' <summary>
    ''' Turns a three-letter code into the full path of a GIF under the application's Resources
    ''' folder, named by the lowercased two-letter code, e.g. "FRA" gives ...\Resources\fr.gif.
    ''' </summary>
    Public Function strPathPays2lettres(ch3 As String) As String
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim res As String
        Dim strTmp As String
        ' Stops at the first row whose three-letter column matches, so both "GER" and "DEU" give
        ' de.gif, and both "DEN" and "DNK" give dk.gif.
        For i = j To UBound(TabBi_2_lettres_3_lettres_CodesPays)
            strTmp = TabBi_2_lettres_3_lettres_CodesPays(i, 1)
            If strTmp = ch3 Then
                res = Path.GetFullPath(My.Application.Info.DirectoryPath & "\Resources\" & TabBi_2_lettres_3_lettres_CodesPays(i, 0).ToLower & ".gif")
                Return res
            End If
        Next
        ' With no match the result is Nothing, so callers must check it before using it as a path.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the input unchanged if it starts with "-". If it starts with "id", returns only the
    ''' digits after those two letters. Any other input, including an empty string, gives "".
    ''' </summary>
    Private Function strQueDesChiffres(stg As String) As String
        Dim i As Integer = 0
        Dim Chi As String = ""
        Dim C As String = ""

        'si la chaine commence par un "-" on l'envoie sans la traiter
        If Mid(stg, 1, 1) = "-" Then Return stg
        'si la chaine commence par "id" c'est peut-etre la forme papier base redéfinit dans DemHist
        If Mid(stg, 1, 2) = "id" Then
            ' Starts at position 3 so the "id" prefix is skipped, e.g. "id12a3" gives "123", and
            ' "id" alone gives "".
            For i = 3 To Len(stg)
                Chi = Mid(stg, i, 1)
                ' InStr returns the 1-based position of the character in the digit list, or 0 when
                ' it is absent, so any nonzero value keeps the character.
                If InStr("1234567890", Chi) Then C = C & Chi
            Next
        End If
        Return C  'si résultat nul on doit pouvoir lui traiter 
    End Function

    ''' <summary>
    ''' Starting at imtch, tests row imtch+1 of TbId, using the control ids in columns 1 and 3 as
    ''' the red and white boxes. It returns the first imtch whose row has neither box showing a
    ''' placeholder. Example: imtch=3, row 4 red shows "XXXXX", row 5 both filled, so the result is
    ''' 4.
    ''' </summary>
    Private Function imatchA2Combattants(imtch As Integer, TbId(,) As Integer, Maxlimit As Integer, frm As Object) As Integer
        Dim Rlibre As Boolean = True, Blibre As Boolean = True, res As Boolean = False
        Dim frmName = frm.name 'c'est peut etre une copie du group au lieu de la page réèlle
        ' FrmTempPublic2 is shared module-level state, and it is overwritten here on every call,
        ' whatever a caller left in it.
        FrmTempPublic2 = frm
        Dim frmReal
        frmReal = FormTABINT128
        Try
            Do
                ' Once the index passes 124 on the B form, the lookups move to FormTABINT128. The
                ' switch lasts for the rest of the loop because FrmTempPublic2 itself is replaced.
                If FrmTempPublic2.name = "FormTABINT128B" And imtch + 1 > 124 Then
                    FrmTempPublic2 = frmReal
                End If
                ' The dashed line and "XXXXX" are the two texts that mark a box as not free. Any
                ' other text, even an empty one, counts as free.
                If RenvoieCtrl(TbId(imtch + 1, 1), FrmTempPublic2).Text = "- - - - - - - - - - - - - - - - -" Or _
                   RenvoieCtrl(TbId(imtch + 1, 1), FrmTempPublic2).Text = "XXXXX" Then Rlibre = False
                If RenvoieCtrl(TbId(imtch + 1, 3), FrmTempPublic2).Text = "- - - - - - - - - - - - - - - - -" Or _
                   RenvoieCtrl(TbId(imtch + 1, 3), FrmTempPublic2).Text = "XXXXX" Then Blibre = False
                ' These globals always hold the texts of the last row examined, so after a failed
                ' search they hold the row just before the limit, not a free pair.
                SePrépareRouge = RenvoieCtrl(TbId(imtch + 1, 1), FrmTempPublic2).Text
                SePrépareBlanc = RenvoieCtrl(TbId(imtch + 1, 3), FrmTempPublic2).Text
                If Rlibre And Blibre Then Return imtch
                ' Resets both flags, because they only turn false inside the loop and would
                ' otherwise carry a blocked box over to the next row.
                Rlibre = True : Blibre = True
                ' Do...Loop Until tests at the bottom, so at least one row is checked even when
                ' imtch already equals or exceeds Maxlimit.
                imtch += 1
            Loop Until imtch >= Maxlimit
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reached when no free row is found before Maxlimit, or after an exception has been shown.
        ' In both cases the current index is returned, so callers cannot tell a free row from a
        ' stop.
        Return imtch
    End Function


    ''' <summary>
    ''' Flattens TABINT128Rresults into gTab, four slots per row, e.g. row 2 goes to 908..911 and
    ''' the last row (130) to 1420..1423.
    ''' </summary>
    Public Sub SauveResultsTABINT128DsgTab()
        Dim j As Integer = 0
        Dim idx = 0
        For i = 0 To UBound(TABINT128Rresults)
            gTab(900 + j) = TABINT128Rresults(i, 0) 'chaine rouge
            gTab(900 + j + 1) = TABINT128Rresults(i, 1) 'chaine Blanc
            gTab(900 + j + 2) = TABINT128Rresults(i, 2) 'score rouge
            gTab(900 + j + 3) = TABINT128Rresults(i, 3) ' score blanc
            j += 4
        Next
    End Sub

    ''' <summary>
    ''' Looks for Nm in boxes 1 to 64 of FormTABINT128A, then of FormTABINT128B. It returns the text
    ''' of the box numbered 145 higher, e.g. a match in box 3 returns box 148. A match on A wins
    ''' over B, and no match gives "".
    ''' </summary>
    Public Function strRecupèreTABINT128_EXT(Nm As String) As String

        Dim i As Integer = 0
        For i = 1 To 64
            If RenvoieCtrlTEXT(i, FormTABINT128A).Text = Nm Then Return RenvoieCtrlTEXT(i + 145, FormTABINT128A).Text
        Next
        For i = 1 To 64
            If RenvoieCtrlTEXT(i, FormTABINT128B).Text = Nm Then Return RenvoieCtrlTEXT(i + 145, FormTABINT128B).Text
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Returns the first TextBox in TabCtrls128 whose name holds the number ID, or Nothing. Because
    ''' And does not short-circuit, ExtrNb runs on every control, not only on text boxes.
    ''' </summary>
    Public Function CtrlDeMain128(ID As Integer) As Control
        Dim itm As Control
        For Each itm In TabCtrls128
            If TypeOf itm Is TextBox And ExtrNb(itm.Name) = ID Then Return itm
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Same search, but only over the controls placed directly on FormTABINT128A, so boxes nested
    ''' inside containers are not seen.
    ''' </summary>
    Public Function CtrlDeMain128A(ID As Integer) As Control
        For Each itm As Control In FormTABINT128A.Controls
            If TypeOf itm Is TextBox And ExtrNb(itm.Name) = ID Then Return itm
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Same search as CtrlDeMain128A, run over FormTABINT128B.
    ''' </summary>
    Public Function CtrlDeMain128B(ID As Integer) As Control
        For Each itm As Control In FormTABINT128B.Controls
            If TypeOf itm Is TextBox And ExtrNb(itm.Name) = ID Then Return itm
        Next
        Return Nothing
    End Function
    'fonction diverse pour la forme papier base

    Public Function str_Récupère_EXT_Dans_ENREG_frmName_strNom(frmName As String, strnom As String) As String
        ' Keeps only the part of strnom before its first "-". The form name sets how many gTab
        ' entries to scan, and the function returns the trimmed text after the dash of the first
        ' gTab entry whose trimmed name part is equal. An unknown form name leaves MaxBoucle at 0.
        Dim itm = strnom, tb() As String, i As Integer, MaxBoucle As Integer
        'si le nom contient "-" on ne garde que ce qui est avant "-"
        tb = Split(strnom, "-")
        If UBound(tb) > 0 Then itm = tb(0)
        MaxBoucle = 0
        Select Case frmName
            Case "FormTABINT8" : MaxBoucle = 8
            Case "FormTABINT16" : MaxBoucle = 16
            Case "FormTABINT32" : MaxBoucle = 32
            Case "FormTABINT64" : MaxBoucle = 64
            Case "FormTABINT128", "FormTABINT128A", "FormTABINT128B" : MaxBoucle = 128
        End Select
        ' The upper bound is inclusive, so MaxBoucle 8 scans gTab(10) to gTab(18), nine entries,
        ' and MaxBoucle 0 scans only gTab(10).
        For i = 10 To MaxBoucle + 10
            tb = Split(gTab(i), "-")
            If UBound(tb) > 0 Then
                ' Only the piece between the first and second dash is returned, e.g. "ABC - FRA"
                ' gives "FRA", and "A-B-C" gives "B". Entries without a dash are skipped.
                If Trim(tb(0)) = Trim(itm) Then Return Trim(tb(1))
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Same lookup as str_Récupère_EXT_Dans_ENREG_frmName_strNom. Here the scan length comes from
    ''' the global TypTabR flags, and the function returns the matched entry's name and suffix
    ''' joined by "-".
    ''' </summary>
    Public Function str_Récupère_NomPlusEXT_Dans_ENREG_strNom(strnom As String) As String
        Dim itm = strnom, tb() As String, i As Integer, MaxBoucle As Integer
        'si le nom contient "-" on ne garde que ce qui est avant "-"
        tb = Split(strnom, "-")
        If UBound(tb) > 0 Then itm = tb(0)
        MaxBoucle = 0

        ' Select Case True takes the first flag that is set, in the order 8, 16, 32, 64. With none
        ' set, MaxBoucle stays 0 and only gTab(10) is scanned.
        Select Case True
            Case TypTabR86 : MaxBoucle = 8
            Case TypTabR166 : MaxBoucle = 16
            Case TypTabR326 : MaxBoucle = 32
            Case TypTabR646 : MaxBoucle = 64
        End Select

        For i = 10 To MaxBoucle + 10
            tb = Split(gTab(i), "-")
            If UBound(tb) > 0 Then
                ' The pieces are not trimmed, so the stored spacing around the dash is kept, while
                ' anything after a second dash is dropped.
                If Trim(tb(0)) = Trim(itm) Then Return tb(0) & "-" & tb(1)
            End If
        Next
        Return ""
    End Function

End Module
