' Fills a Crystal Reports document with one category's data and then prints it or saves it as a
' PDF. All input comes from one string array laid out by the index constants below: a header, 64
' competitor slots, TIRAGE slots, a panel area and a results area. SortiesCats picks a report
' class from a table code and copies the leading TIRAGE slots into a working array. It then passes
' names and results to report items, using the fixed mapping tables for the bracket codes and
' explicit index pairs for the pool codes. The output mode and PDF folder come from the public
' fields below, and the report is closed and disposed once sent. Option Strict Off lets the report
' be held as a late-bound Object, so PrintToPrinter and ExportToDisk are resolved at run time, and
' AfficheNoItems offers a second path that shows a report on screen with each text object's text
' replaced by its position.
Option Strict Off
Option Explicit On

Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports PodiumPrj.ModReports

''' <summary>
''' Members of a VB Module are shared program-wide without qualification, so these fields act as
''' global settings and buffers; SortiesCats reads int_Rep_IMP_0_Or_PDF_1 and strPathForPDF only at
''' output time, so they must hold the wanted values before it is called.
''' </summary>
Module ModSorties

    ''' <summary>
    ''' Output switch read at the end of SortiesCats: 0 sends the report to the printer, 1 exports
    ''' it to a PDF file, and any other value does neither, though the report is still closed and
    ''' disposed.
    ''' </summary>
    Public int_Rep_IMP_0_Or_PDF_1 As Integer = 0
    ''' <summary>
    ''' Rebuilt on every PDF export as strPathForPDF, plus a backslash when needed, plus the
    ''' category file name with a .pdf extension; after an export it still holds the full path of
    ''' the last PDF written.
    ''' </summary>
    Public PathSlash As String = ""
    Public boolRetourAnnulé As Boolean = False      '------v1.3.4.2
    ''' <summary>
    ''' Starts as the current user's temporary folder, read from
    ''' My.Computer.FileSystem.SpecialDirectories.Temp when the module's fields are first
    ''' initialized.
    ''' </summary>
    Public strPathDesSortiesChp As String = My.Computer.FileSystem.SpecialDirectories.Temp             '------v1.3.4
    ''' <summary>
    ''' Folder for exported PDFs, also defaulting to the temporary folder; it may be given with or
    ''' without a trailing backslash, since SortiesCats adds one when missing.
    ''' </summary>
    Public strPathForPDF As String = My.Computer.FileSystem.SpecialDirectories.Temp
    Dim myExportOptions As CrystalDecisions.Shared.ExportOptions

    ''' <summary>
    ''' The constants below are index positions into the chp/gTab string array, each deb/fin pair
    ''' giving the inclusive bounds of one area; several pairs share or overlap indexes, e.g.
    ''' PANELdeb, PANEL128deb and PANEL_TAB_DE_POULESdeb are all 266, so which pair applies depends
    ''' on the table type being handled.
    ''' </summary>
    Public Const Origin = 0
    ''' <summary>
    ''' Slots 0 to 9; SortiesCats takes gPthFichCat from slot 1.
    ''' </summary>
    Public Const HEADERdeb = 0
    Public Const HEADERfin = 9
    ''' <summary>
    ''' Slots 10 to 73, 64 entries; intNconcurrents scans exactly this span, though it writes the
    ''' start as the literal 10.
    ''' </summary>
    Public Const ENREGdeb = 10
    Public Const ENREGfin = 73
    ''' <summary>
    ''' The 128 variants span twice the room: 10 to 137 is 128 slots covering both ENREG and TIRAGE,
    ''' and TIRAGE128 at 138 to 265 covers both TIRAGEcol and TIRAGEbak.
    ''' </summary>
    Public Const ENREG128deb = 10
    Public Const ENREG128fin = 137
    Public Const TIRAGE128deb = 138
    Public Const TIRAGE128fin = 265
    ''' <summary>
    ''' Slots 74 to 137, 64 entries; each report-building case of SortiesCats copies the first 2, 3,
    ''' 4, 5, 6, 8, 16, 32 or 64 of them into its working array CP.
    ''' </summary>
    Public Const TIRAGEdeb = 74
    Public Const TIRAGEfin = 137
    ''' <summary>
    ''' TIRAGEcol (138 to 201) and TIRAGEbak (202 to 265) are two more 64-slot blocks following
    ''' TIRAGE; SortiesCats reads neither.
    ''' </summary>
    Public Const TIRAGEcoldeb = 138
    Public Const TIRAGEcolfin = 201
    Public Const TIRAGEbakdeb = 202
    Public Const TIRAGEbakfin = 265
    ''' <summary>
    ''' Slots 266 to 800. Bracket cases in SortiesCats read name pairs from its start and six extra
    ''' values as far as PANEL128deb + 195, which is index 461.
    ''' </summary>
    Public Const PANELdeb = 266
    Public Const PANELfin = 800
    ''' <summary>
    ''' The 128 layout splits into blocks of 49, 257 and 257 slots: 266 to 314, 315 to 571 and 572
    ''' to 828.
    ''' </summary>
    Public Const PANEL128deb = 266
    Public Const PANEL128fin = 314
    Public Const PANEL128Adeb = 315
    Public Const PANEL128Afin = 571
    Public Const PANEL128Bdeb = 572
    Public Const PANEL128Bfin = 828
    ''' <summary>
    ''' Pool layout, 266 to 403, 138 slots. The pool cases of SortiesCats address it by offset from
    ''' +0 up to +101, i.e. CHP(266) to CHP(367).
    ''' </summary>
    Public Const PANEL_TAB_DE_POULESdeb = 266
    Public Const PANEL_TAB_DE_POULESfin = 403
    ''' <summary>
    ''' Sizes of the following areas: POULES_DE_TAB 404 to 421 is 18 slots, F_MATCHES_TAB_DE_POULES
    ''' 422 to 453 is 32, F_MATCHES_POULES_DE_TAB 454 to 694 is 241.
    ''' </summary>
    Public Const PANEL_POULES_DE_TABdeb = 404
    Public Const PANEL_POULES_DE_TABfin = 421
    Public Const F_MATCHES_TAB_DE_POULESdeb = 422
    Public Const F_MATCHES_TAB_DE_POULESfin = 453
    Public Const F_MATCHES_POULES_DE_TABfdeb = 454
    Public Const F_MATCHES_POULES_DE_TABffin = 694
    ''' <summary>
    ''' Slots 801 to 1600, 800 entries, room for 200 rows of four; PlaceLesResultsDansReport reads
    ''' four consecutive slots per mapping-table row starting here, so the 123 rows of Tab64RIreport
    ''' use 801 to 1292.
    ''' </summary>
    Public Const RESULTSdeb = 801
    Public Const RESULTSfin = 1600
    ''' <summary>
    ''' MATCHESdeb and MATCHESfin bound 1601 to 1901, while RESULTS128 (900 to 1424), PODIUMINTdeb
    ''' (1500) and TABFINAL (1860) lie inside the RESULTS and MATCHES areas.
    ''' </summary>
    Public Const MATCHESdeb = 1601
    Public Const RESULTS128deb = 900
    Public Const RESULTS128fin = 1424
    Public Const PODIUMINTdeb = 1500
    Public Const TABFINAL = 1860
    Public Const MATCHESfin = 1901
    ''' <summary>
    ''' Last index of the whole array; gTab and gTabOrigine are declared with this upper bound.
    ''' </summary>
    Public Const gTabfin = 1902

    ''' <summary>
    ''' VB declares arrays by upper bound, so gTab holds 1903 strings, indexes 0 to 1902.
    ''' SortiesCats writes gTab(4) from its P_Date_gtab4 argument whatever array it was given as
    ''' CHP.
    ''' </summary>
    Public gTab(gTabfin) As String
    Public gTabOrigine(gTabfin) As String

    '------v1.3.4
    Public Tab64RIreport As Integer(,) = {
        {38, 39, 176, 178},
        {40, 41, 177, 179},
        {42, 43, 102, 180},
        {44, 45, 103, 181},
        {46, 47, 104, 182},
        {48, 49, 105, 183},
        {50, 51, 106, 184},
        {52, 53, 107, 185},
        {54, 55, 108, 186},
        {56, 57, 109, 187},
        {58, 59, 110, 188},
        {60, 61, 111, 189},
        {62, 63, 112, 190},
        {64, 65, 113, 191},
        {66, 67, 114, 192},
        {68, 69, 115, 193},
        {70, 71, 116, 194},
        {72, 73, 117, 195},
        {74, 75, 118, 196},
        {76, 77, 119, 197},
        {78, 79, 120, 198},
        {80, 81, 121, 199},
        {82, 83, 122, 200},
        {84, 85, 123, 201},
        {86, 87, 124, 202},
        {88, 89, 125, 203},
        {90, 91, 126, 204},
        {92, 93, 127, 205},
        {94, 95, 128, 206},
        {96, 97, 129, 207},
        {98, 99, 130, 208},
        {100, 101, 131, 209},
        {310, 311, 312, 522},
        {324, 325, 326, 523},
        {352, 353, 354, 524},
        {359, 360, 361, 525},
        {408, 409, 410, 526},
        {422, 423, 424, 527},
        {450, 451, 452, 528},
        {457, 458, 459, 529},
        {313, 314, 315, 530},
        {331, 332, 333, 531},
        {373, 374, 375, 532},
        {380, 381, 382, 533},
        {411, 412, 413, 534},
        {429, 430, 431, 535},
        {471, 472, 473, 536},
        {478, 479, 480, 537},
        {176, 177, 132, 210},
        {102, 103, 133, 211},
        {104, 105, 134, 212},
        {106, 107, 135, 213},
        {108, 109, 136, 214},
        {110, 111, 137, 215},
        {112, 113, 138, 216},
        {114, 115, 139, 217},
        {116, 117, 140, 218},
        {118, 119, 141, 219},
        {120, 121, 142, 220},
        {122, 123, 143, 221},
        {124, 125, 144, 222},
        {126, 127, 145, 223},
        {128, 129, 146, 224},
        {130, 131, 147, 225},
        {312, 316, 318, 538},
        {326, 327, 328, 539},
        {354, 355, 356, 540},
        {361, 362, 363, 541},
        {410, 414, 416, 542},
        {424, 425, 426, 543},
        {452, 453, 454, 544},
        {459, 460, 461, 545},
        {315, 317, 323, 546},
        {333, 334, 337, 582},
        {375, 376, 379, 548},
        {382, 383, 386, 549},
        {413, 415, 421, 550},
        {431, 432, 435, 551},
        {473, 474, 477, 552},
        {480, 481, 484, 553},
        {132, 133, 148, 226},
        {134, 135, 149, 227},
        {136, 137, 150, 228},
        {138, 139, 151, 229},
        {140, 141, 152, 230},
        {142, 143, 153, 231},
        {144, 145, 154, 232},
        {146, 147, 155, 233},
        {318, 328, 338, 572},
        {356, 363, 366, 571},
        {416, 426, 436, 570},
        {454, 461, 464, 573},
        {323, 337, 340, 547},
        {379, 386, 387, 576},
        {421, 435, 438, 575},
        {477, 484, 485, 574},
        {148, 149, 156, 234},
        {150, 151, 157, 235},
        {152, 153, 158, 236},
        {154, 155, 159, 237},
        {338, 344, 345, 554},
        {366, 369, 370, 555},
        {436, 442, 443, 556},
        {464, 467, 468, 557},
        {340, 347, 349, 558},
        {387, 390, 392, 559},
        {438, 445, 447, 560},
        {485, 488, 490, 561},
        {345, 370, 394, 578},
        {443, 468, 492, 577},
        {349, 392, 395, 579},
        {447, 490, 493, 580},
        {156, 157, 160, 238},
        {158, 159, 161, 239},
        {394, 400, 404, 562},
        {492, 498, 502, 563},
        {395, 402, 405, 564},
        {493, 500, 503, 585},
        {404, 502, 508, 566},
        {405, 503, 509, 567},
        {508, 512, 516, 568},
        {509, 513, 517, 569},
        {160, 161, 162, 240}
    }
    ''' <summary>
    ''' Mapping tables for bracket reports: each row holds four report item numbers and is consumed
    ''' by PlaceLesResultsDansReport, row r receiving chp(801 + 4r) to chp(804 + 4r) in column
    ''' order; the bracket cases of SortiesCats also feed panel name pairs into columns 0 and 1 of
    ''' the first rows. Tab64RIreport above has 123 rows, this one 79. An item may appear in several
    ''' rows: in Tab64RIreport item 102 is column 2 of row 2, getting chp(811), and column 0 of row
    ''' 49, getting chp(997).
    ''' </summary>
    Public Tab64DRFreport As Integer(,) = {
        {102, 103, 240, 242},
        {104, 105, 241, 243},
        {106, 107, 166, 244},
        {108, 109, 167, 245},
        {110, 111, 168, 246},
        {112, 113, 169, 247},
        {114, 115, 170, 248},
        {116, 117, 171, 249},
        {118, 119, 172, 250},
        {120, 121, 173, 251},
        {122, 123, 174, 252},
        {124, 125, 175, 253},
        {126, 127, 176, 254},
        {128, 129, 177, 255},
        {130, 131, 178, 256},
        {132, 133, 179, 257},
        {134, 135, 180, 258},
        {136, 137, 181, 259},
        {138, 139, 182, 260},
        {140, 141, 183, 261},
        {142, 143, 184, 262},
        {144, 145, 185, 263},
        {146, 147, 186, 264},
        {148, 149, 187, 265},
        {150, 151, 188, 266},
        {152, 153, 189, 267},
        {154, 155, 190, 268},
        {156, 157, 191, 269},
        {158, 159, 192, 270},
        {160, 161, 193, 271},
        {162, 163, 194, 272},
        {164, 165, 195, 273},
        {240, 241, 196, 274},
        {166, 167, 197, 275},
        {168, 169, 198, 276},
        {170, 171, 199, 277},
        {172, 173, 200, 278},
        {174, 175, 201, 279},
        {176, 177, 202, 280},
        {178, 179, 203, 281},
        {180, 181, 204, 282},
        {182, 183, 205, 283},
        {184, 185, 206, 284},
        {186, 187, 207, 285},
        {188, 189, 208, 286},
        {190, 191, 209, 287},
        {192, 193, 210, 288},
        {194, 195, 211, 289},
        {196, 197, 212, 290},
        {198, 199, 213, 291},
        {200, 201, 214, 292},
        {202, 203, 215, 293},
        {204, 205, 216, 294},
        {206, 207, 217, 295},
        {208, 209, 218, 296},
        {210, 211, 219, 297},
        {212, 213, 220, 298},
        {214, 215, 221, 299},
        {216, 217, 222, 300},
        {218, 219, 223, 301},
        {321, 322, 329, 305},
        {323, 324, 331, 306},
        {325, 326, 333, 307},
        {327, 328, 335, 308},
        {329, 330, 337, 309},
        {331, 332, 338, 310},
        {333, 334, 339, 311},
        {335, 336, 340, 312},
        {337, 341, 345, 313},
        {338, 342, 346, 314},
        {339, 343, 347, 315},
        {340, 344, 348, 316},
        {345, 346, 349, 317},
        {347, 348, 351, 318},
        {220, 221, 224, 302},
        {222, 223, 225, 303},
        {351, 352, 354, 320},
        {349, 350, 353, 319},
        {224, 225, 226, 304}
    }
    ''' <summary>
    ''' 71 rows, used by case "644"; its first 48 rows also receive the panel pairs CHP(266) to
    ''' CHP(361).
    ''' </summary>
    Public Tab64SRFreport As Integer(,) = {
        {61, 62, 199, 201},
        {63, 64, 200, 202},
        {65, 66, 125, 203},
        {67, 68, 126, 204},
        {69, 70, 127, 205},
        {71, 72, 128, 206},
        {73, 74, 129, 207},
        {75, 76, 130, 208},
        {77, 78, 131, 209},
        {79, 80, 132, 210},
        {81, 82, 133, 211},
        {83, 84, 134, 212},
        {85, 86, 135, 213},
        {87, 88, 136, 214},
        {89, 90, 137, 215},
        {91, 92, 138, 216},
        {93, 94, 139, 217},
        {95, 96, 140, 218},
        {97, 98, 141, 219},
        {99, 100, 142, 220},
        {101, 102, 143, 221},
        {103, 104, 144, 222},
        {105, 106, 145, 223},
        {107, 108, 146, 224},
        {109, 110, 147, 225},
        {111, 112, 148, 226},
        {113, 114, 149, 227},
        {115, 116, 150, 228},
        {117, 118, 151, 229},
        {119, 120, 152, 230},
        {121, 122, 153, 231},
        {123, 124, 154, 232},
        {199, 200, 155, 365},
        {125, 126, 156, 233},
        {127, 128, 157, 234},
        {129, 130, 158, 235},
        {131, 132, 159, 236},
        {133, 134, 160, 237},
        {135, 136, 161, 238},
        {137, 138, 162, 239},
        {139, 140, 163, 240},
        {141, 142, 164, 241},
        {143, 144, 165, 242},
        {145, 146, 166, 243},
        {147, 148, 167, 244},
        {149, 150, 168, 245},
        {151, 152, 169, 246},
        {153, 154, 170, 247},
        {155, 156, 171, 248},
        {157, 158, 172, 249},
        {159, 160, 173, 250},
        {161, 162, 174, 251},
        {163, 164, 175, 252},
        {165, 166, 176, 253},
        {167, 168, 177, 254},
        {169, 170, 178, 255},
        {171, 172, 179, 256},
        {173, 174, 180, 257},
        {175, 176, 181, 258},
        {177, 178, 182, 259},
        {179, 180, 183, 260},
        {181, 182, 184, 261},
        {271, 272, 275, 263},
        {273, 274, 277, 264},
        {275, 276, 279, 265},
        {277, 278, 280, 266},
        {279, 281, 283, 267},
        {280, 282, 285, 268},
        {283, 284, 287, 269},
        {285, 286, 288, 270},
        {183, 184, 185, 262}
    }
    ''' <summary>
    ''' 59 rows, used by case "321"; rows 0 to 15 also take the panel pairs CHP(266) to CHP(297).
    ''' Item numbers here start from 0, which appears in rows 0 and 16.
    ''' </summary>
    Public Tab32RIreport As Integer(,) = {
        {27, 28, 0, 170},
        {29, 30, 1, 240},
        {31, 32, 26, 171},
        {33, 34, 25, 172},
        {35, 36, 24, 173},
        {37, 38, 23, 174},
        {39, 40, 22, 175},
        {41, 42, 405, 406},
        {43, 44, 20, 404},
        {45, 46, 21, 176},
        {47, 48, 19, 177},
        {49, 50, 18, 178},
        {51, 52, 17, 179},
        {53, 54, 16, 180},
        {55, 56, 15, 181},
        {57, 58, 14, 182},
        {0, 1, 13, 183},
        {26, 25, 12, 184},
        {24, 23, 11, 185},
        {22, 405, 10, 186},
        {20, 21, 9, 187},
        {19, 18, 8, 188},
        {17, 16, 7, 189},
        {15, 14, 6, 190},
        {59, 67, 266, 307},
        {60, 68, 264, 306},
        {61, 69, 262, 305},
        {62, 70, 260, 304},
        {63, 71, 257, 303},
        {64, 72, 255, 302},
        {65, 73, 253, 301},
        {66, 74, 75, 108},
        {13, 12, 5, 191},
        {11, 10, 4, 192},
        {9, 8, 3, 193},
        {7, 6, 2, 194},
        {266, 265, 267, 308},
        {264, 263, 269, 309},
        {262, 261, 271, 310},
        {260, 259, 273, 311},
        {257, 256, 275, 312},
        {255, 254, 277, 313},
        {253, 252, 279, 314},
        {75, 258, 281, 315},
        {5, 4, 167, 195},
        {3, 2, 168, 197},
        {267, 269, 268, 316},
        {271, 273, 272, 317},
        {275, 277, 276, 318},
        {279, 281, 280, 368},
        {268, 270, 283, 319},
        {272, 274, 284, 320},
        {276, 278, 285, 321},
        {280, 282, 286, 322},
        {283, 284, 287, 323},
        {285, 286, 288, 324},
        {287, 290, 289, 325},
        {288, 291, 292, 326},
        {167, 168, 169, 196}
    }
    ''' <summary>
    ''' 43 rows for case "325"; its last row sends chp(969) to chp(972) to items 211, 212, 213 and
    ''' 301.
    ''' </summary>
    Public Tab32DRFreport As Integer(,) = {
        {227, 228, 183, 271},
        {153, 154, 184, 272},
        {155, 156, 185, 273},
        {157, 158, 186, 274},
        {159, 160, 187, 275},
        {161, 162, 188, 276},
        {163, 164, 189, 277},
        {165, 166, 190, 278},
        {167, 168, 191, 279},
        {169, 170, 192, 280},
        {171, 172, 193, 281},
        {173, 174, 194, 282},
        {175, 176, 195, 283},
        {177, 178, 196, 284},
        {179, 180, 197, 285},
        {181, 182, 198, 286},
        {183, 184, 199, 287},
        {185, 186, 200, 288},
        {187, 188, 201, 289},
        {189, 190, 202, 290},
        {191, 192, 203, 291},
        {193, 194, 204, 292},
        {195, 196, 205, 293},
        {197, 198, 206, 294},
        {199, 200, 207, 295},
        {201, 202, 208, 296},
        {203, 204, 209, 297},
        {205, 206, 210, 298},
        {313, 314, 321, 302},
        {315, 316, 322, 303},
        {317, 320, 327, 304},
        {328, 318, 319, 305},
        {321, 325, 329, 306},
        {322, 326, 330, 307},
        {327, 323, 335, 308},
        {319, 332, 331, 310},
        {329, 330, 333, 309},
        {335, 331, 324, 387},
        {207, 208, 211, 299},
        {209, 210, 212, 300},
        {324, 336, 338, 312},
        {333, 334, 337, 311},
        {211, 212, 213, 301}
    }
    ''' <summary>
    ''' 37 rows for case "324", which builds a Report32SR.
    ''' </summary>
    Public Tab32SRFreport As Integer(,) = {
        {28, 29, 1, 153},
        {30, 31, 0, 222},
        {32, 33, 27, 154},
        {34, 35, 26, 155},
        {36, 37, 25, 156},
        {38, 39, 24, 157},
        {40, 41, 23, 158},
        {42, 43, 22, 159},
        {44, 45, 21, 160},
        {46, 47, 20, 161},
        {48, 49, 19, 162},
        {50, 51, 18, 163},
        {52, 53, 17, 164},
        {54, 55, 16, 165},
        {56, 57, 15, 166},
        {58, 59, 14, 167},
        {0, 1, 13, 168},
        {27, 26, 12, 169},
        {25, 24, 11, 170},
        {23, 22, 10, 171},
        {21, 20, 9, 172},
        {19, 18, 8, 173},
        {17, 16, 7, 174},
        {15, 14, 6, 175},
        {13, 12, 5, 176},
        {11, 10, 4, 177},
        {9, 8, 3, 178},
        {7, 6, 2, 179},
        {5, 4, 150, 180},
        {3, 2, 151, 182},
        {235, 236, 237, 269},
        {242, 243, 244, 270},
        {237, 238, 239, 271},
        {244, 245, 246, 272},
        {239, 240, 241, 273},
        {246, 247, 248, 274},
        {150, 151, 152, 181}
    }
    ''' <summary>
    ''' 27 rows for case "161"; only rows 0 to 7 also receive panel pairs.
    ''' </summary>
    Public Tab16RIreport As Integer(,) = {
        {0, 11, 10, 6},
        {12, 14, 13, 72},
        {15, 17, 16, 73},
        {18, 20, 19, 74},
        {21, 23, 22, 75},
        {24, 26, 25, 76},
        {27, 29, 28, 77},
        {30, 32, 31, 78},
        {10, 13, 33, 79},
        {16, 19, 34, 80},
        {22, 25, 35, 81},
        {28, 31, 36, 82},
        {40, 41, 48, 86},
        {42, 43, 50, 87},
        {44, 45, 52, 88},
        {46, 47, 54, 89},
        {48, 49, 56, 90},
        {50, 51, 57, 91},
        {52, 53, 58, 92},
        {54, 55, 59, 93},
        {33, 34, 37, 83},
        {35, 36, 38, 84},
        {56, 57, 60, 94},
        {58, 59, 61, 95},
        {60, 62, 64, 96},
        {61, 63, 65, 97},
        {37, 38, 39, 85}
    }
    ''' <summary>
    ''' 23 rows for case "165", so its results come from chp(801) to chp(892).
    ''' </summary>
    Public Tab16DRFreport As Integer(,) = {
        {86, 87, 102, 130},
        {88, 89, 103, 131},
        {90, 91, 104, 132},
        {92, 93, 105, 133},
        {94, 95, 106, 134},
        {96, 97, 107, 135},
        {98, 99, 108, 136},
        {100, 101, 109, 137},
        {102, 103, 110, 138},
        {104, 105, 111, 139},
        {106, 107, 112, 140},
        {108, 109, 113, 141},
        {145, 186, 189, 203},
        {187, 188, 190, 204},
        {199, 200, 197, 209},
        {201, 202, 198, 210},
        {189, 190, 191, 205},
        {197, 198, 195, 208},
        {110, 111, 114, 142},
        {112, 113, 115, 143},
        {195, 196, 194, 207},
        {191, 192, 193, 206},
        {114, 115, 116, 144}
    }
    ''' <summary>
    ''' 19 rows for case "164", reading chp(801) to chp(876).
    ''' </summary>
    Public Tab16SRFreport As Integer(,) = {
        {0, 10, 9, 6},
        {11, 13, 12, 55},
        {14, 16, 15, 56},
        {17, 19, 18, 57},
        {20, 22, 21, 58},
        {23, 25, 24, 59},
        {26, 28, 27, 60},
        {29, 31, 30, 61},
        {9, 12, 32, 62},
        {15, 18, 33, 63},
        {21, 24, 34, 64},
        {27, 30, 35, 65},
        {32, 33, 36, 66},
        {34, 35, 37, 67},
        {39, 40, 43, 69},
        {41, 42, 44, 70},
        {43, 45, 47, 71},
        {44, 46, 48, 72},
        {36, 37, 38, 68}
    }
    ''' <summary>
    ''' 11 rows shared by codes "81" and "83"; rows 0 to 3 also receive CHP(266) to CHP(273).
    ''' </summary>
    Public Tab8RIreport As Integer(,) = {
        {4, 5, 12, 54},
        {6, 7, 13, 55},
        {8, 9, 14, 56},
        {10, 11, 15, 57},
        {19, 20, 23, 61},
        {21, 22, 24, 62},
        {12, 13, 16, 58},
        {14, 15, 17, 59},
        {23, 25, 27, 63},
        {24, 26, 28, 64},
        {16, 17, 18, 60}
    }
    ''' <summary>
    ''' 11 rows for case "84"; rows 0 to 3, items 31 to 38, also receive the panel pairs.
    ''' </summary>
    Public Tab8DRFreport As Integer(,) = {
        {31, 32, 39, 52},
        {33, 34, 40, 53},
        {35, 36, 41, 54},
        {37, 38, 42, 55},
        {39, 40, 43, 56},
        {41, 42, 44, 57},
        {46, 47, 50, 59},
        {48, 49, 51, 60},
        {50, 92, 94, 100},
        {51, 93, 95, 101},
        {43, 44, 45, 58}
    }
    ''' <summary>
    ''' Six columns per row instead of four: two name items and four result items. The 15 rows cover
    ''' each of the 6 × 5 / 2 pairings of items 102 to 107 once, and k is set to 15 in case "61",
    ''' which writes the same item numbers with explicit calls; row 0's 108, 113, 138 and 143
    ''' receive CHP(272), CHP(277), CHP(302) and CHP(307).
    ''' </summary>
    Public Poule6report As Integer(,) = {
        {102, 103, 108, 113, 138, 143},
        {104, 105, 118, 123, 148, 153},
        {106, 107, 128, 133, 158, 163},
        {104, 102, 119, 109, 149, 139},
        {103, 105, 114, 124, 144, 154},
        {107, 104, 134, 120, 164, 150},
        {105, 106, 125, 129, 155, 159},
        {102, 107, 110, 135, 140, 165},
        {103, 104, 115, 121, 145, 151},
        {106, 102, 130, 111, 160, 141},
        {107, 103, 136, 116, 166, 146},
        {102, 105, 112, 126, 142, 156},
        {103, 106, 117, 131, 147, 161},
        {105, 107, 127, 137, 157, 167},
        {106, 104, 132, 122, 162, 152}
    }
    ''' <summary>
    ''' Rows 0 to 2 describe the first three-name group of case "62" (names 108, 115, 116) and rows
    ''' 3 to 5 the second (names 45, 46, 47); row 0, for example, has result items 117 and 119,
    ''' which that case feeds from CHP(272) and CHP(277).
    ''' </summary>
    Public Poule3ABReport As Integer(,) = {
        {108, 115, 117, 119, 123, 125},
        {116, 108, 121, 118, 127, 12},
        {115, 116, 120, 122, 126, 128},
        {45, 46, 48, 50, 53, 55},
        {47, 45, 51, 49, 56, 54},
        {46, 47, 74, 52, 76, 57}
    }
    ''' <summary>
    ''' Ten rows, one for each pairing of the five names 68 to 72; case "50" fills the same items
    ''' explicitly, row 0's 73, 77, 90 and 94 from CHP(272), CHP(277), CHP(302) and CHP(307).
    ''' </summary>
    Public Poule5report As Integer(,) = {
        {68, 69, 73, 77, 90, 94},
        {70, 71, 80, 84, 97, 101},
        {72, 68, 87, 74, 104, 91},
        {69, 70, 85, 81, 102, 98},
        {71, 72, 140, 78, 139, 95},
        {68, 70, 141, 82, 142, 99},
        {72, 69, 88, 86, 105, 103},
        {71, 68, 145, 75, 146, 92},
        {70, 72, 79, 83, 96, 100},
        {69, 71, 76, 89, 93, 106}
    }
    ''' <summary>
    ''' Six rows, each pairing of names 81 to 84; in case "40" row 0's 85, 88, 97 and 100 come from
    ''' CHP(272), CHP(277), CHP(302) and CHP(307).
    ''' </summary>
    Public Poule4report As Integer(,) = {
        {81, 82, 85, 88, 97, 100},
        {83, 84, 91, 94, 103, 106},
        {81, 83, 86, 92, 98, 104},
        {82, 84, 89, 95, 101, 107},
        {84, 81, 96, 87, 108, 99},
        {82, 83, 90, 93, 102, 105}
    }
    ''' <summary>
    ''' Three rows, each pairing of names 45 to 47; in case "30" row 2's 81, 52, 83 and 57 come from
    ''' CHP(278), CHP(283), CHP(308) and CHP(313).
    ''' </summary>
    Public Poule3report As Integer(,) = {
        {45, 46, 48, 50, 53, 55},
        {47, 45, 51, 49, 56, 54},
        {46, 47, 81, 52, 83, 57}
    }

    'liens entre items du report et le dico contenant tous les noms Item (champ1,2... / Item1,2...)
    'Chaque paire de tableaux donne du dico des liens.
    'On retrouve donc pour chaque cellule des tableaux :
    ' - 2 ou 4 (paire,impaire) liens au même chp pour les ref des noms des 1ers concurrents d'un match
    ' - 2 ou 4 liens au même différent chp pour les ref des noms des 2èmes concurrents d'un match
    ' - 2 ou 4 liens à deux différents chp différents pour les résultats du 1er et 2è Concurrent d'un match
    '___________________________________________________________________________________________________
    Private Sub PlaceLesResultsDansReport(ByVal chp() As String, ByVal tbrep As Integer(,), ByVal Rep As Object)
        ' Walks tbrep row by row; UBound on a two-dimensional array with no dimension argument
        ' gives the last row index, so a 123-row table loops 0 to 122. j always equals i and k is
        ' 4 * i, so row r sends chp(801 + 4r) to chp(804 + 4r) to its four item numbers. With
        ' Tab8RIreport row 2, {8, 9, 14, 56}, chp(809) goes to item 8, chp(810) to 9, chp(811) to
        ' 14 and chp(812) to 56. chp must reach index 800 + 4 × rows.
        Dim i As Integer
        Dim j As Integer = 0
        Dim k As Integer = 0
        For i = 0 To UBound(tbrep)
            MetChDansItem(chp(RESULTSdeb + k), tbrep(j, 0), Rep)
            MetChDansItem(chp(RESULTSdeb + k + 1), tbrep(j, 1), Rep)
            MetChDansItem(chp(RESULTSdeb + k + 2), tbrep(j, 2), Rep)
            MetChDansItem(chp(RESULTSdeb + k + 3), tbrep(j, 3), Rep)
            k = k + 4
            j = j + 1
        Next
    End Sub

    ''' <summary>
    ''' Counts the filled competitor slots in chp(10) to chp(73): it stops at the first slot that is
    ''' blank after Trim and leaves out every dashed placeholder met before it. Example: slots 10 to
    ''' 29 filled, two of them placeholders, and slot 30 blank give 30 - 10 - 2 = 18. A blank slot
    ''' 10 gives 0, and placeholders after the first blank are never looked at.
    ''' </summary>
    Private Function intNconcurrents(ByVal chp() As String) As Integer
        'comptage du nbre de concurrents dans le tableau en tenant cpte des "- - - -.."
        Dim j As Integer
        Dim i As Integer = 0
        For j = 10 To ENREGfin
            If Trim(chp(j)) = "" Then
                ' i holds the placeholders seen so far, so they are taken off the number of slots
                ' before the blank.
                intNconcurrents = j - 10 - i
                Exit Function
            End If
            ' The match needs this exact dash string after Trim; a dash string of any other length
            ' counts as a competitor.
            If Trim(chp(j)) = "- - - - - - - - - - - - - - - - -" Then
                i += 1
            End If
        Next
        ' Reached only when none of the 64 slots is blank. The result is then 64 less the
        ' placeholders seen.
        intNconcurrents = 64 - i
    End Function

    ''' <summary>
    ''' Entry point for one category's output. It first stores header data in shared fields
    ''' (gPthFichCat, NomCat, Title, gTab(4), nConcurrents), then builds the report chosen by
    ''' CodeTab and fills it, and finally prints or exports it according to int_Rep_IMP_0_Or_PDF_1
    ''' before closing it. PathComplet is used only to name the PDF. CHP must reach at least index
    ''' 137 for the TIRAGE copy and, for bracket codes, 800 plus four times the mapping table's row
    ''' count.
    ''' </summary>
    Public Sub SortiesCats(ByVal CHP() As String, ByVal CodeTab As String, ByVal P_NomCat As String, ByVal P_Title As String, ByVal P_Date_gtab4 As String, ByVal PathComplet As String)
        '--v1.3.5
        Dim j As Integer, i As Integer, k As Integer
        ' Holds the first n TIRAGE slots, n being the size of the chosen table; bracket cases read
        ' it two entries at a time.
        Dim CP() As String                 'copie de chp depuis Tirage 1
        ' Declared as Object so that any of the report classes can be held and called late-bound;
        ' it stays Nothing until a case creates a report.
        Dim Rep As Object = Nothing

        ' A blank or all-space CodeTab leaves before any shared field is touched; Trim of Nothing
        ' returns an empty string, so Nothing leaves here too.
        If Trim(CodeTab) = "" Then Exit Sub
        ' These assignments run before the code is examined, so the "Non disponible" cases below
        ' still leave gPthFichCat, NomCat, Title, gTab(4) and nConcurrents updated.
        gPthFichCat = CHP(1)
        NomCat = P_NomCat
        Title = P_Title
        gTab(4) = P_Date_gtab4
        nConcurrents = intNconcurrents(CHP)

        ' j starts as source index 74 for every Array.Copy below; the bracket cases later reuse it
        ' as a row counter from 0.
        j = TIRAGEdeb
        '-------------------------------------------------------------------
        '------Lors des changements de 2**, rechercher"'64','32','16','8'
        '-------------------------------------------------------------------
        Select Case CodeTab         '--v1.3.4
            ' Codes "128", "646", "326", "166" and "86" show a bilingual message and return before
            ' any report exists, so nothing is printed or exported for them.
            Case "128"              'tableau non encore implanté
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "646"              'Tableau final de 64 à 4 concurrents si Tirage 64RF
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "641"              'TR64RI     --v1.3.4------
                ' The 64 cases set strReportEncours before filling, the 32 and 16 cases after
                ' their name loop.
                strReportEncours = "Report64RI"
                ' 123 is the row count of Tab64RIreport; each bracket case sets k to its own
                ' table's row count (79, 71, 59, 43, 37, 27, 23, 19, 11, 11), and the pool cases
                ' "61", "50", "40", "30" and "62" likewise match Poule6report, Poule5report,
                ' Poule4report, Poule3report and Poule3ABReport.
                k = 123
                ReDim CP(0 To 63)                                       '0 à 63=64 elements
                ' Copies CHP(74) to CHP(137); Array.Copy throws ArgumentException if CHP ends
                ' before index 137.
                Array.Copy(CHP, j, CP, 0, 64)
                ' A new report object is created on every call and disposed at the end of this
                ' method.
                Rep = New Report64RI
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                ' Every bracket case passes the same six literal labels to its TextesTrad routine.
                TextesTradReport64RI(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                ' EntréesTab64RI is read two entries at a time alongside CP, so it needs an even
                ' count no larger than CP's 64; Fix(i / 2) turns the even index into a pair
                ' number, 0 for i = 0 up to 31 for i = 62, which selects the WinSuivTab64RI entry.
                For i = 0 To UBound(EntréesTab64RI) Step 2     '------v1.3.4
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab64RI(i), EntréesTab64RI(i + 1), WinSuivTab64RI(Fix(i / 2)))
                Next
                ' Results go in before the panel name pairs below; both reach items 38 to 101 of
                ' rows 0 to 31, so for those items the panel values are the ones passed last, and
                ' swapping the two steps changes that.
                PlaceLesResultsDansReport(CHP, Tab64RIreport, Rep)
                ' Six consecutive panel slots, CHP(456) to CHP(461), go to items 163 to 168 of
                ' this report.
                MetChDansItem(CHP(PANEL128deb + 190), 163, Rep)
                MetChDansItem(CHP(PANEL128deb + 191), 164, Rep)
                MetChDansItem(CHP(PANEL128deb + 192), 165, Rep)
                MetChDansItem(CHP(PANEL128deb + 193), 166, Rep)
                MetChDansItem(CHP(PANEL128deb + 194), 167, Rep)
                MetChDansItem(CHP(PANEL128deb + 195), 168, Rep)
                ' Rows 0 to 31 of Tab64RIreport take CHP(266 + i) and CHP(267 + i) in columns 0
                ' and 1; for i = 2 that is CHP(268) and CHP(269) into items 40 and 41.
                j = 0
                For i = 0 To 63 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab64RIreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab64RIreport(j, 1), Rep)
                    j = j + 1
                Next

            Case "643"              'TR64DRF   --v1.3.4------
                strReportEncours = "Report64DRF"
                k = 79
                ReDim CP(0 To 63)
                Array.Copy(CHP, j, CP, 0, 64)
                Rep = New Report64DRF
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport64DRF(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab64DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab64DRF(i), EntréesTab64DRF(i + 1), WinSuivTab64DRF(Fix(i / 2)))
                Next
                PlaceLesResultsDansReport(CHP, Tab64DRFreport, Rep)
                ' For this report the same six slots, CHP(456) to CHP(461), go to items 227 to
                ' 232.
                MetChDansItem(CHP(PANEL128deb + 190), 227, Rep)
                MetChDansItem(CHP(PANEL128deb + 191), 228, Rep)
                MetChDansItem(CHP(PANEL128deb + 192), 229, Rep)
                MetChDansItem(CHP(PANEL128deb + 193), 230, Rep)
                MetChDansItem(CHP(PANEL128deb + 194), 231, Rep)
                MetChDansItem(CHP(PANEL128deb + 195), 232, Rep)
                j = 0
                ' 48 pairs here: i runs to 94, so rows 0 to 47 receive CHP(266) to CHP(361).
                For i = 0 To 95 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab64DRFreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab64DRFreport(j, 1), Rep)
                    j = j + 1
                Next

            Case "644"              'TR64SRF   --v1.3.4------
                strReportEncours = "Report64SRF"
                k = 71
                ReDim CP(0 To 63)
                Array.Copy(CHP, j, CP, 0, 64)
                Rep = New Report64SRF
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport64SRF(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab64SRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab64SRF(i), EntréesTab64SRF(i + 1), WinSuivTab64SRF(Fix(i / 2)))
                Next
                PlaceLesResultsDansReport(CHP, Tab64SRFreport, Rep)
                ' Same six slots, this time to items 186 to 191.
                MetChDansItem(CHP(PANEL128deb + 190), 186, Rep)
                MetChDansItem(CHP(PANEL128deb + 191), 187, Rep)
                MetChDansItem(CHP(PANEL128deb + 192), 188, Rep)
                MetChDansItem(CHP(PANEL128deb + 193), 189, Rep)
                MetChDansItem(CHP(PANEL128deb + 194), 190, Rep)
                MetChDansItem(CHP(PANEL128deb + 195), 191, Rep)
                j = 0
                ' Also 48 pairs, CHP(266) to CHP(361), into columns 0 and 1 of Tab64SRFreport rows
                ' 0 to 47.
                For i = 0 To 95 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab64SRFreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab64SRFreport(j, 1), Rep)
                    j = j + 1
                Next

                'Tableaux de 32 participants------------------------------------------------
            Case "326"      'Tableau final de 32 à 4 concurrents si Tirage 32RF   'v1.3.4
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "321"              'TR32RI
                '------Lors des changements de 2**, rechercher les items symboles '32','16','8'
                k = 59      '------v1.3.4
                ReDim CP(0 To 31)
                ' Only 32 TIRAGE slots, CHP(74) to CHP(105), are copied.
                Array.Copy(CHP, j, CP, 0, 32)
                Rep = New Report32RI
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport32RI(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab32RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab32RI(i), EntréesTab32RI(i + 1), WinSuivTab32RI(Fix(i / 2)))
                Next
                strReportEncours = "Report32RI"
                PlaceLesResultsDansReport(CHP, Tab32RIreport, Rep)
                ' Panel slots CHP(360) to CHP(365) go to items 230 to 234 and then 246.
                MetChDansItem(CHP(PANEL128deb + 94), 230, Rep)
                MetChDansItem(CHP(PANEL128deb + 95), 231, Rep)
                MetChDansItem(CHP(PANEL128deb + 96), 232, Rep)
                MetChDansItem(CHP(PANEL128deb + 97), 233, Rep)
                MetChDansItem(CHP(PANEL128deb + 98), 234, Rep)
                MetChDansItem(CHP(PANEL128deb + 99), 246, Rep)
                j = 0
                ' Sixteen pairs: rows 0 to 15 get CHP(266) to CHP(297).
                For i = 0 To 31 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab32RIreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab32RIreport(j, 1), Rep)
                    j = j + 1
                Next

            Case "325"              'TR32DRF
                k = 43
                ReDim CP(0 To 31)
                Array.Copy(CHP, j, CP, 0, 32)
                Rep = New Report32DRF
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport32DRF(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab32DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab32DRF(i), EntréesTab32DRF(i + 1), WinSuivTab32DRF(Fix(i / 2)))
                Next
                strReportEncours = "Report32DRF"
                PlaceLesResultsDansReport(CHP, Tab32DRFreport, Rep)
                ' Panel slots CHP(355) to CHP(360) go to items 214 to 219.
                MetChDansItem(CHP(PANEL128deb + 89), 214, Rep)
                MetChDansItem(CHP(PANEL128deb + 90), 215, Rep)
                MetChDansItem(CHP(PANEL128deb + 91), 216, Rep)
                MetChDansItem(CHP(PANEL128deb + 92), 217, Rep)
                MetChDansItem(CHP(PANEL128deb + 93), 218, Rep)
                MetChDansItem(CHP(PANEL128deb + 94), 219, Rep)
                j = 0
                For i = 0 To 31 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab32DRFreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab32DRFreport(j, 1), Rep)
                    j = j + 1
                Next

            Case "324"              'TR32SRF
                k = 37
                ReDim CP(0 To 31)
                Array.Copy(CHP, j, CP, 0, 32)
                ' Code "324" uses the Report32SR class with TextesTradReport32SR, EntréesTab32SR
                ' and WinSuivTab32SR, and Tab32SRFreport for the results.
                Rep = New Report32SR
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport32SR(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab32SR) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab32SR(i), EntréesTab32SR(i + 1), WinSuivTab32SR(Fix(i / 2)))
                Next
                strReportEncours = "Report32SR"
                PlaceLesResultsDansReport(CHP, Tab32SRFreport, Rep)
                ' Same slots CHP(355) to CHP(359) and items 214 to 218 as case "325", but CHP(360)
                ' goes to item 228.
                MetChDansItem(CHP(PANEL128deb + 89), 214, Rep)
                MetChDansItem(CHP(PANEL128deb + 90), 215, Rep)
                MetChDansItem(CHP(PANEL128deb + 91), 216, Rep)
                MetChDansItem(CHP(PANEL128deb + 92), 217, Rep)
                MetChDansItem(CHP(PANEL128deb + 93), 218, Rep)
                MetChDansItem(CHP(PANEL128deb + 94), 228, Rep)
                j = 0
                For i = 0 To 31 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab32SRFreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab32SRFreport(j, 1), Rep)
                    j = j + 1
                Next


                '--------------------------------------------------------------------
                'Tableaux de 16 participants------------------------------------------
            Case "166"      'Tableau final de 16 à 4 concurrents si Tirage 16RF
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "161"              'TR16RI
                k = 27      '------v1.3.4
                ReDim CP(0 To 15)
                ' Sixteen TIRAGE slots, CHP(74) to CHP(89).
                Array.Copy(CHP, j, CP, 0, 16)
                Rep = New Report16RI
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport16RI(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab16RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab16RI(i), EntréesTab16RI(i + 1), WinSuivTab16RI(Fix(i / 2)))
                Next
                strReportEncours = "Report16RI"
                PlaceLesResultsDansReport(CHP, Tab16RIreport, Rep)
                ' CHP(350) to CHP(355) go to items 66 to 71.
                MetChDansItem(CHP(PANEL128deb + 84), 66, Rep)
                MetChDansItem(CHP(PANEL128deb + 85), 67, Rep)
                MetChDansItem(CHP(PANEL128deb + 86), 68, Rep)
                MetChDansItem(CHP(PANEL128deb + 87), 69, Rep)
                MetChDansItem(CHP(PANEL128deb + 88), 70, Rep)
                MetChDansItem(CHP(PANEL128deb + 89), 71, Rep)
                j = 0
                ' Eight pairs: rows 0 to 7 take CHP(266) to CHP(281).
                For i = 0 To 15 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab16RIreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab16RIreport(j, 1), Rep)
                    j = j + 1
                Next

            Case "165"              'TR16DRF
                k = 23
                ReDim CP(0 To 15)
                Array.Copy(CHP, j, CP, 0, 16)
                Rep = New Report16DRF
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport16DRF(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab16DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab16DRF(i), EntréesTab16DRF(i + 1), WinSuivTab16DRF(Fix(i / 2)))
                Next
                strReportEncours = "Report16DRF"
                PlaceLesResultsDansReport(CHP, Tab16DRFreport, Rep)
                ' CHP(338) to CHP(343) go to items 117 to 122.
                MetChDansItem(CHP(PANEL128deb + 72), 117, Rep)
                MetChDansItem(CHP(PANEL128deb + 73), 118, Rep)
                MetChDansItem(CHP(PANEL128deb + 74), 119, Rep)
                MetChDansItem(CHP(PANEL128deb + 75), 120, Rep)
                MetChDansItem(CHP(PANEL128deb + 76), 121, Rep)
                MetChDansItem(CHP(PANEL128deb + 77), 122, Rep)
                j = 0
                For i = 0 To 15 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab16DRFreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab16DRFreport(j, 1), Rep)
                    j = j + 1
                Next


            Case "164"              'TR16SRF
                k = 19      '------v1.3.4
                ReDim CP(0 To 15)
                Array.Copy(CHP, j, CP, 0, 16)
                Rep = New Report16SR
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport16SR(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab16SR) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab16SR(i), EntréesTab16SR(i + 1), WinSuivTab16SR(Fix(i / 2)))
                Next
                strReportEncours = "Report16SR"
                PlaceLesResultsDansReport(CHP, Tab16SRFreport, Rep)
                ' The same panel slots, CHP(338) to CHP(343), as case "165", here sent to items 49
                ' to 54.
                MetChDansItem(CHP(PANEL128deb + 72), 49, Rep)
                MetChDansItem(CHP(PANEL128deb + 73), 50, Rep)
                MetChDansItem(CHP(PANEL128deb + 74), 51, Rep)
                MetChDansItem(CHP(PANEL128deb + 75), 52, Rep)
                MetChDansItem(CHP(PANEL128deb + 76), 53, Rep)
                MetChDansItem(CHP(PANEL128deb + 77), 54, Rep)
                j = 0
                For i = 0 To 15 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab16SRFreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab16SRFreport(j, 1), Rep)
                    j = j + 1
                Next

                'Tableaux de 8 participants-------------------------------------------
            Case "86"   'Tableau final de 8 à 4 concurrents si Tirage 8RF
                MsgBox("Non disponible/Not available")
                Exit Sub
            ' Codes "81" and "83" share this branch and build the same Report8RI.
            Case "81", "83" 'TR8RI
                k = 11      '------v1.3.4
                ReDim CP(0 To 7)
                Array.Copy(CHP, j, CP, 0, 8)
                Rep = New Report8RI
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport8RI(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab8RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab8RI(i), EntréesTab8RI(i + 1), WinSuivTab8RI(Fix(i / 2)))
                Next
                PlaceLesResultsDansReport(CHP, Tab8RIreport, Rep)
                ' CHP(296) to CHP(301) go to items 41 to 46.
                MetChDansItem(CHP(PANEL128deb + 30), 41, Rep)
                MetChDansItem(CHP(PANEL128deb + 31), 42, Rep)
                MetChDansItem(CHP(PANEL128deb + 32), 43, Rep)
                MetChDansItem(CHP(PANEL128deb + 33), 44, Rep)
                MetChDansItem(CHP(PANEL128deb + 34), 45, Rep)
                MetChDansItem(CHP(PANEL128deb + 35), 46, Rep)
                j = 0
                ' Four pairs, rows 0 to 3: CHP(266) to CHP(273) into items 4 to 11.
                For i = 0 To 7 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab8RIreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab8RIreport(j, 1), Rep)
                    j = j + 1
                Next

            Case "84"               'TR8DRF
                k = 11
                ReDim CP(0 To 7)
                Array.Copy(CHP, j, CP, 0, 8)
                Rep = New Report8DRF
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReport8DRF(Rep, "1-", "2-", "3-", "3-", "5-", "5-")
                For i = 0 To UBound(EntréesTab8DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CP(i), CP(i + 1), Rep, EntréesTab8DRF(i), EntréesTab8DRF(i + 1), WinSuivTab8DRF(Fix(i / 2)))
                Next
                PlaceLesResultsDansReport(CHP, Tab8DRFreport, Rep)
                ' Same six slots, CHP(296) to CHP(301), here to items 14 to 19.
                MetChDansItem(CHP(PANEL128deb + 30), 14, Rep)
                MetChDansItem(CHP(PANEL128deb + 31), 15, Rep)
                MetChDansItem(CHP(PANEL128deb + 32), 16, Rep)
                MetChDansItem(CHP(PANEL128deb + 33), 17, Rep)
                MetChDansItem(CHP(PANEL128deb + 34), 18, Rep)
                MetChDansItem(CHP(PANEL128deb + 35), 19, Rep)
                j = 0
                For i = 0 To 7 Step 2
                    MetChDansItem(CHP(PANEL128deb + i), Tab8DRFreport(j, 0), Rep)
                    MetChDansItem(CHP(PANEL128deb + i + 1), Tab8DRFreport(j, 1), Rep)
                    j = j + 1
                Next
                'Tableaux de poules ou sommaire---------------------------------------------


            Case "61"               'Rep 6x1
                ' Pool cases fill items by explicit calls. Here each item number is 102 plus the
                ' source offset: TIRAGE slot 74 + n goes to item 102 + n for n = 0 to 5, and panel
                ' slot 266 + m to item 102 + m for every m from 6 to 89, e.g. CHP(302), offset 36,
                ' to item 138.
                k = 15
                ReDim CP(0 To 5)
                Array.Copy(CHP, j, CP, 0, 6)                            '0 à 5=6 elements
                Rep = New Report6
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReportTab6(Rep)
                MetChDansItem(CHP(TIRAGEdeb), 102, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 1), 103, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 2), 104, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 3), 105, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 4), 106, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 5), 107, Rep)
                ' Calls come in pairs whose offsets differ by 30, such as +6 and +36, matching
                ' column pairs 2 and 4 or 3 and 5 of a Poule6report row.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 6), 108, Rep)     'V1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 36), 138, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 11), 113, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 41), 143, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 16), 118, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 46), 148, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 21), 123, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 51), 153, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 26), 128, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 56), 158, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 31), 133, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 61), 163, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 7), 109, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 37), 139, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 17), 119, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 47), 149, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 12), 114, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 42), 144, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 22), 124, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 52), 154, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 18), 120, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 48), 150, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 32), 134, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 62), 164, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 23), 125, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 53), 155, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 27), 129, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 57), 159, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 8), 110, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 38), 140, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 33), 135, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 63), 165, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 13), 115, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 43), 145, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 19), 121, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 49), 151, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 9), 111, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 39), 141, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 28), 130, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 58), 160, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 14), 116, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 44), 146, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 34), 136, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 64), 166, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 10), 112, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 40), 142, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 24), 126, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 54), 156, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 15), 117, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 45), 147, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 29), 131, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 59), 161, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 25), 127, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 55), 157, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 35), 137, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 65), 167, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 20), 122, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 50), 152, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 30), 132, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 60), 162, Rep)
                ' From offset 66 the paired offsets differ by 6 (66 with 72 up to 71 with 77),
                ' then offsets 78 to 89 go one by one to items 180 to 191.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 66), 168, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 72), 174, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 67), 169, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 73), 175, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 68), 170, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 74), 176, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 69), 171, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 75), 177, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 70), 172, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 76), 178, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 71), 173, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 77), 179, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 78), 180, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 79), 181, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 80), 182, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 81), 183, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 82), 184, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 83), 185, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 84), 186, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 85), 187, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 86), 188, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 87), 189, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 88), 190, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 89), 191, Rep)

            Case "62"               'Report 2x3
                k = 6
                ReDim CP(0 To 5)
                Array.Copy(CHP, j, CP, 0, 6)                            '0 à 5=6 elements
                Rep = New Report2x3
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReportTab2x3(Rep)
                ' Two groups of three: CP(0) to CP(2), i.e. CHP(74) to CHP(76), go to items 108,
                ' 115 and 116, and CP(3) to CP(5) to 45, 46 and 47.
                MetChDansItem(CP(0), 108, Rep)
                MetChDansItem(CP(1), 115, Rep)
                MetChDansItem(CP(2), 116, Rep)
                MetChDansItem(CP(3), 45, Rep)
                MetChDansItem(CP(4), 46, Rep)
                MetChDansItem(CP(5), 47, Rep)
                ' i is reused as a base index holding 266, so CHP(i + 36) below is CHP(302).
                i = PANEL_TAB_DE_POULESdeb
                ' Items 108, 115 and 116 were just given CP(0) to CP(2); these three calls pass
                ' them CHP(266) to CHP(268) afterwards.
                MetChDansItem(CHP(i), 108, Rep)
                MetChDansItem(CHP(i + 1), 115, Rep)
                MetChDansItem(CHP(i + 2), 116, Rep)
                ' Calls alternate between the first group, offsets 6 to 47 to items 117 to 128,
                ' and the second, offsets 81 to 92 to items 48 to 57 plus 74 and 76.
                MetChDansItem(CHP(i + 6), 117, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 36), 123, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 11), 119, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 41), 125, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 81), 48, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 87), 53, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 83), 50, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 89), 55, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 7), 118, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 37), 124, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 16), 121, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 46), 127, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 82), 49, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 88), 54, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 85), 51, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 91), 56, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 12), 120, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 42), 126, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 17), 122, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 47), 128, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 84), 74, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 90), 76, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 86), 52, Rep)     'v1.3.5
                MetChDansItem(CHP(i + 92), 57, Rep)     'v1.3.5
                ' Offsets among 66 to 80 go to items 129 to 137 for the first group; offsets 93 to
                ' 101 go to items 58 to 66 for the second.
                MetChDansItem(CHP(i + 66), 129, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 72), 132, Rep)    'v1.3.5
                MetChDansItem(CHP(i + 67), 130, Rep)
                MetChDansItem(CHP(i + 73), 133, Rep)
                MetChDansItem(CHP(i + 68), 131, Rep)
                MetChDansItem(CHP(i + 74), 134, Rep)
                MetChDansItem(CHP(i + 93), 58, Rep)
                MetChDansItem(CHP(i + 96), 61, Rep)
                MetChDansItem(CHP(i + 94), 59, Rep)
                MetChDansItem(CHP(i + 97), 62, Rep)
                MetChDansItem(CHP(i + 95), 60, Rep)
                MetChDansItem(CHP(i + 98), 63, Rep)
                MetChDansItem(CHP(i + 78), 135, Rep)
                MetChDansItem(CHP(i + 79), 136, Rep)
                MetChDansItem(CHP(i + 80), 137, Rep)
                MetChDansItem(CHP(i + 99), 64, Rep)
                MetChDansItem(CHP(i + 100), 65, Rep)
                MetChDansItem(CHP(i + 101), 66, Rep)
                ' Further items take lower offsets, e.g. CHP(i + 3), which is CHP(269), goes to
                ' item 168 and CHP(i + 13), CHP(279), to item 192.
                MetChDansItem(CHP(i + 33), 165, Rep)
                MetChDansItem(CHP(i + 34), 166, Rep)
                MetChDansItem(CHP(i + 35), 167, Rep)
                MetChDansItem(CHP(i + 3), 168, Rep)
                MetChDansItem(CHP(i + 9), 173, Rep)
                MetChDansItem(CHP(i + 8), 174, Rep)
                MetChDansItem(CHP(i + 5), 175, Rep)
                MetChDansItem(CHP(i + 4), 176, Rep)
                MetChDansItem(CHP(i + 35), 167, Rep)
                MetChDansItem(CHP(i + 5), 175, Rep)
                MetChDansItem(CHP(i + 13), 192, Rep)
                MetChDansItem(CHP(i + 10), 193, Rep)
                MetChDansItem(CHP(i + 38), 177, Rep)
                MetChDansItem(CHP(i + 39), 178, Rep)
                MetChDansItem(CHP(i + 40), 179, Rep)
                MetChDansItem(CHP(i + 43), 184, Rep)
                MetChDansItem(CHP(i + 44), 185, Rep)
                MetChDansItem(CHP(i + 45), 186, Rep)
                MetChDansItem(CHP(i + 38), 177, Rep)
                MetChDansItem(CHP(i + 39), 178, Rep)
                MetChDansItem(CHP(i + 40), 179, Rep)
                MetChDansItem(CHP(i + 43), 184, Rep)
                MetChDansItem(CHP(i + 44), 185, Rep)
                MetChDansItem(CHP(i + 45), 186, Rep)


            Case "50"               'Rep 5
                k = 10
                ReDim CP(0 To 4)      ' de 0 à 4=5 elements
                Array.Copy(CHP, j, CP, 0, 5)
                Rep = New Report5
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReportTab5(Rep)
                ' Five TIRAGE slots, CHP(74) to CHP(78), go to items 68 to 72, the names of
                ' Poule5report.
                MetChDansItem(CHP(TIRAGEdeb), 68, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 1), 69, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 2), 70, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 3), 71, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 4), 72, Rep)
                ' Unlike case "61" no single offset rule applies: +6 goes to 73 but +36 to 90, and
                ' +22 and +52 go to 140 and 139.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 6), 73, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 36), 90, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 11), 77, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 41), 94, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 16), 80, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 46), 97, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 21), 84, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 51), 101, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 7), 74, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 37), 91, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 26), 87, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 56), 104, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 12), 85, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 42), 102, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 17), 81, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 47), 98, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 22), 140, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 52), 139, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 27), 78, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 57), 95, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 8), 141, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 38), 142, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 18), 82, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 48), 99, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 13), 86, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 43), 103, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 28), 88, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 58), 105, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 9), 75, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 39), 92, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 23), 145, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 53), 146, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 19), 79, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 49), 96, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 29), 83, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 59), 100, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 14), 76, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 44), 93, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 24), 89, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 54), 106, Rep)
                ' Offsets 66 to 70 and 72 to 76 go to items 107 to 116, then 78 to 82 and 84 to 88
                ' to items 117 to 126.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 66), 107, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 72), 112, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 67), 108, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 73), 113, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 68), 109, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 74), 114, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 69), 110, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 75), 115, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 70), 111, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 76), 116, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 78), 117, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 79), 118, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 80), 119, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 81), 120, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 82), 121, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 84), 122, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 85), 123, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 86), 124, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 87), 125, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 88), 126, Rep)    'v1.3.5

            Case "40"                'RecherchePoulesEn4
                k = 6
                ReDim CP(0 To 3)
                Array.Copy(CHP, j, CP, 0, 4)
                Rep = New Report4
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReportTab4(Rep)
                ' CHP(74) to CHP(77) go to items 81 to 84.
                MetChDansItem(CHP(TIRAGEdeb), 81, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 1), 82, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 2), 83, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 3), 84, Rep)
                ' Offsets step by 5 while items step by 3: +6, +11, +16 and +21 go to 85, 88, 91
                ' and 94, and +36, +41, +46 and +51 to 97, 100, 103 and 106.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 6), 85, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 36), 97, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 11), 88, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 41), 100, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 16), 91, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 46), 103, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 21), 94, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 51), 106, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 7), 86, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 37), 98, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 17), 92, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 47), 104, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 12), 89, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 42), 101, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 22), 95, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 52), 107, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 8), 87, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 38), 99, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 23), 96, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 53), 108, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 13), 90, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 43), 102, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 18), 93, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 48), 105, Rep)
                ' Offsets 66 to 69 and 72 to 75 go to items 109 to 116, 78 to 81 to 117 to 120,
                ' and 84 to 87 to 125 to 128.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 66), 109, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 72), 113, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 67), 110, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 73), 114, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 68), 111, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 74), 115, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 69), 112, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 75), 116, Rep)  'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 78), 117, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 79), 118, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 80), 119, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 81), 120, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 84), 125, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 85), 126, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 86), 127, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 87), 128, Rep)    'v1.3.5

            Case "30"                'TR3-Rep    '------v1.3.4
                k = 3
                ReDim CP(0 To 2)      ' de 0 à 2=3 elements
                Array.Copy(CHP, j, CP, 0, 3)
                Rep = New Report3
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReportTab3(Rep)
                ' CHP(74) to CHP(76) go to items 45 to 47.
                MetChDansItem(CHP(TIRAGEdeb), 45, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 1), 46, Rep)
                MetChDansItem(CHP(TIRAGEdeb + 2), 47, Rep)
                ' Offsets 84 to 86 go to items 70 to 72, offsets 66 to 68 and 72 to 74 to items 58
                ' to 63, and offsets 78 to 80 to items 64 to 66.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 84), 70, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 85), 71, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 86), 72, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 66), 58, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 72), 61, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 67), 59, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 73), 62, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 68), 60, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 74), 63, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 78), 64, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 79), 65, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 80), 66, Rep)
                ' Result offsets 6, 7, 11, 12, 16, 17 and 36, 37, 41, 42, 46, 47 follow; offsets
                ' 12 and 42 go to items 81 and 83, outside the 48 to 57 run that the others use.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 6), 48, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 7), 49, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 11), 50, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 12), 81, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 16), 51, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 17), 52, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 36), 53, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 41), 55, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 37), 54, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 46), 56, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 42), 83, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 47), 57, Rep)

            Case "20"                'RecherchePoulesEn2: TR2-REP
                k = 1
                ReDim CP(0 To 1)
                Array.Copy(CHP, j, CP, 0, 2)
                Rep = New Report2
                EffaceDonnéesDsReport(Rep)                              'écrit les index dans les champs chp du rep
                TextesTradReportTab2(Rep)
                MetChDansItem(CHP(TIRAGEdeb), 4, Rep)            'TIRAGE1
                MetChDansItem(CHP(TIRAGEdeb + 1), 7, Rep)                  'TIRAGE2
                ' Only panel offsets 2 to 5, CHP(268) to CHP(271), are used, going to items 10,
                ' 11, 13 and 14.
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 2), 10, Rep)    'v1.3.5
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 3), 11, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 4), 13, Rep)
                MetChDansItem(CHP(PANEL_TAB_DE_POULESdeb + 5), 14, Rep)
        End Select
        ' Reached after any case that did not return early.
        Select Case int_Rep_IMP_0_Or_PDF_1          '--v1.3.4.0
            Case 0          'imprimante
                ' One copy, not collated; a start and end page of 0 tell Crystal Reports to print
                ' every page.
                Rep.PrintToPrinter(1, False, 0, 0)

            Case 1          'sauvegarde automatique en pdf
                PathSlash = strPathForPDF
                ' Adds a backslash only when the folder does not already end with one, so both
                ' "C:\Out" and "C:\Out\" give "C:\Out\".
                If Mid$(PathSlash, Len(PathSlash), 1) <> "\" Then PathSlash = strPathForPDF & "\"
                ' Only the file name of PathComplet is kept: "D:\Data\cat1.txt" becomes "cat1",
                ' giving "C:\Out\cat1.pdf" with the folder above, so categories whose files share
                ' a name write to the same PDF path.
                PathSlash &= Path.GetFileNameWithoutExtension(PathComplet) & ".pdf"
                '------------------------------------------------------------------------------------
                Rep.ExportToDisk(ExportFormatType.PortableDocFormat, PathSlash)
        End Select
        ' Close and Dispose release the report document after printing or exporting; they also run
        ' when the output mode is neither 0 nor 1.
        If Rep IsNot Nothing Then
            Rep.Close()
            Rep.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Shows a report in a new Form2 window: MetIdItemsDansDeReport first overwrites each text
    ''' object's text with its position, then the viewer is given the report. Show returns at once,
    ''' and the report is neither closed nor disposed here, so it stays open while the form uses it.
    ''' </summary>
    Sub AfficheNoItems(ByVal report)
        Dim report_form As New Form2
        MetIdItemsDansDeReport(report)
        report_form.CrystalReportViewer1.ReportSource = report
        report_form.Show()
    End Sub

    ''' <summary>
    ''' Writes each text object's position in ReportDefinition.ReportObjects as its text, converting
    ''' the Integer to a String implicitly under Option Strict Off. The position counts every report
    ''' object, not only text objects, so with objects [text, field, text] the texts become "0" and
    ''' "2". The report is changed in place, so that instance loses its original texts.
    ''' </summary>
    Sub MetIdItemsDansDeReport(ByRef Report)
        'Remplace dans les ITEM1......ITEM"i" le contenu de ITEM"i" par son n°"i"
        'Ceci contribue à visualiser le chpt concerné par Item"valeur" dans Chp(i) ds Translate
        Dim i As Integer = 0
        Dim x As CrystalDecisions.CrystalReports.Engine.ReportObject
        Dim y As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim sname As String
        ' The upper bound is Count - 1, so a report with no objects runs no iteration.
        For i = 0 To (Report.ReportDefinition.ReportObjects.Count - 1)
            x = Report.ReportDefinition.ReportObjects.Item(i)
            ' TypeOf tests the run-time class, so only TextObject items are changed; fields, lines
            ' and boxes keep their content.
            If TypeOf Report.ReportDefinition.ReportObjects.Item(i) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
                sname = x.Name
                y = Report.ReportDefinition.ReportObjects.Item(i)
                y.Text = i
            End If
        Next
    End Sub

End Module
