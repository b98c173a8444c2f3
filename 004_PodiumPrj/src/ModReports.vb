' Fills Crystal Reports bracket and pool sheets with competitor names and translated captions,
' then shows them in the Form2 viewer or sends them to the printer. Each label is reached by its
' position in ReportDefinition.ReportObjects, and the integer tables below hold those positions
' for each bracket layout: first-round name labels, next-round winner labels and score labels.
' Both AffichetReport (screen) and PrintCat (printer) create a report, blank its placeholder texts
' with EffaceDonnéesDsReport, write the header through the matching TextesTradReport routine, and
' only then place the names, because blanking clears black labels and would erase anything written
' before it. Names come from gTab starting at index 74 on screen, and from CHP at the same offset
' when printing. The header routines read the shared NomCat, Title, nConcurrents, gPthFichCat and
' gTab(4).
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO

Module ModReports

    ''' <summary>
    ''' Name of the report being filled. MetChDansItem cuts long texts in narrow labels only while
    ''' this holds one of the five report names it lists. It starts out empty, which matches none of
    ''' them, so nothing is cut until it is set.
    ''' </summary>
    Public strReportEncours As String = ""
    Public CrystReport, report As Object
    ''' <summary>
    ''' Shared header data read by every TextesTradReport routine. NomCat is the category caption,
    ''' and when it is blank those routines fill it from the file name of gPthFichCat. Title and
    ''' nConcurrents feed the title and competitor-count labels. PrintCat sets NomCat, Title and
    ''' gPthFichCat before it builds a report.
    ''' </summary>
    Public NomCat, Title As String, nConcurrents As Integer, gPthFichCat As String
    ''' <summary>
    ''' Layouts chosen by AffichetReport, which receives the value as a Byte, so the numbers
    ''' themselves are what callers pass. They are not in declaration order (Tab64DR is 1, Tab64DRF
    ''' is 3), and renumbering one changes which report a caller gets.
    ''' </summary>
    Public Enum TypeTab
        Tab64RI = 0
        Tab64DRF = 3
        Tab64DR = 1
        Tab64SRF = 2
        Tab32DR = 4
        Tab32SR = 5
        Tab32RI = 6
        Tab32DRF = 7
        Tab16DR = 8
        Tab16SR = 9
        Tab16RI = 10
        Tab16DRF = 11
        Tab8DRF = 12
        Tab8RI = 13
        Tab8DR = 14
        Tab2x3 = 15
        Tab6 = 16
        Tab5 = 17
        Tab4 = 18
        Tab3 = 19
        Tab2 = 20
    End Enum
    ''' <summary>
    ''' Each bracket layout has three tables of ReportObjects positions. Entrées lists the
    ''' first-round name labels in bout order, so entries 2k and 2k+1 are opponents. WinSuiv(k) is
    ''' the label that receives the winner of bout k in the next round, and NoScore(k) is the score
    ''' label of that bout. Entrées therefore holds twice as many items as the other two: here 64
    ''' against 32.
    ''' </summary>
    Public WinSuivTab64RI() As Integer = New Integer() {176, 177, _
                                                102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, _
                                                116, 117, 118, 119, 120, 121, 122, 123, 124, 125, 126, 127, 128, 129, 130, 131}
    Public NoScoreTab64RI() As Integer = New Integer() {178, 179, 180, 181, 182, 183, 184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195, 196, 197, 198, 199, 200, 201, 202, 203, 204, 205, 206, 207, 208, 209}
    Public EntréesTab64RI() As Integer = New Integer() {38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, _
                                                        54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, _
                                                        70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, _
                                                        86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 100, 101}
    Public WinSuivTab64DRF() As Integer = New Integer() {240, 241, 166, 167, 168, 169, 170, 171, _
                                                 172, 173, 174, 175, 176, 177, 178, 179, 180, 181, _
                                                 182, 183, 184, 185, 186, 187, 188, 189, 190, 191, _
                                                 192, 193, 194, 195}

    Public NoScoreTab64DRF() As Integer = New Integer() {242, 243, 244, 245, 246, 247, 248, 249, _
                                                 250, 251, 252, 253, 254, 255, 256, 257, 258, 259, _
                                                 260, 261, 262, 263, 264, 265, 266, 267, 268, 269, _
                                                 270, 271, 272, 273}

    Public EntréesTab64DRF() As Integer = New Integer() {102, 103, 104, 105, 106, 107, 108, 109, _
                                                             110, 111, 112, 113, 114, 115, 116, 117, _
                                                             118, 119, 120, 121, 122, 123, 124, 125, _
                                                             126, 127, 128, 129, 130, 131, 132, 133, _
                                                             134, 135, 136, 137, 138, 139, 140, 141, _
                                                             142, 143, 144, 145, 146, 147, 148, 149, _
                                                             150, 151, 152, 153, 154, 155, 156, 157, _
                                                             158, 159, 160, 161, 162, 163, 164, 165}

    Public WinSuivTab64SRF() As Integer = New Integer() {199, 200, 125, 126, 127, 128, 129, 130, _
                                                             131, 132, 133, 134, 135, 136, 137, 138, _
                                                             139, 140, 141, 142, 143, 144, 145, 146, _
                                                             147, 148, 149, 150, 151, 152, 153, 154}
    Public NoScoreTab64SRF() As Integer = New Integer() {201, 202, 203, 204, 205, 206, 207, 208, _
                                                             209, 210, 211, 212, 213, 214, 215, 216, _
                                                             217, 218, 219, 220, 221, 222, 223, 224, _
                                                             225, 226, 227, 228, 229, 230, 231, 232}
    Public EntréesTab64SRF() As Integer = New Integer() {61, 62, 63, 64, 65, 66, 67, 68, _
                                                             69, 70, 71, 72, 73, 74, 75, 76, _
                                                             77, 78, 79, 80, 81, 82, 83, 84, _
                                                             85, 86, 87, 88, 89, 90, 91, 92, _
                                                             93, 94, 95, 96, 97, 98, 99, 100, _
                                                             101, 102, 103, 104, 105, 106, 107, 108, _
                                                             109, 110, 111, 112, 113, 114, 115, 116, _
                                                             117, 118, 119, 120, 121, 122, 123, 124}
    Public WinSuivTab64DR() As Integer = New Integer() {64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, _
                                                 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, _
                                                 88, 89, 90, 91, 92, 93, 94, 95}
    Public NoScoreTab64DR() As Integer = New Integer() {127, 128, 129, 130, 131, 132, 133, 134, 135, 136, 137, _
                                                 138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, _
                                                 149, 150, 151, 152, 153, 154, 155, 156, 157, 158}
    ''' <summary>
    ''' In the 64DR layout the first-round names occupy positions 0 to 63, and TextesTradReport64DR
    ''' puts every header label above 500.
    ''' </summary>
    Public EntréesTab64DR() As Integer = New Integer() {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, _
                                     16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, _
                                     32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, _
                                     48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63}
    ''' <summary>
    ''' The 32 layouts have 32 first-round positions and 16 winner and score positions.
    ''' GetReportObject reads WinSuiv and NoScore at half the entry index, so bout 3 (entries 6 and
    ''' 7, labels 35 and 36) sends its winner to WinSuivTab32DR(3), which is label 26.
    ''' </summary>
    Public WinSuivTab32DR() As Integer = New Integer() {0, 1, 27, 26, 25, 24, 23, 22, 21, 20, _
                                                         19, 18, 17, 16, 15, 14}
    Public NoScoreTab32DR() As Integer = New Integer() {189, 282, 190, 191, 192, 193, 194, 195, _
                                                         196, 197, 198, 199, 200, 201, 202, 203}
    Public EntréesTab32DR() As Integer = New Integer() {29, 30, 31, 32, 33, 34, 35, 36, 37, 38, _
                                                         39, 40, 41, 42, 43, 44, 45, 46, 47, 48, _
                                                         49, 50, 51, 52, 53, 54, 55, 56, 57, 58, _
                                                         59, 60}
    Public WinSuivTab32DRF() As Integer = New Integer() {183, 184, 185, 186, 187, 188, 189, 190, _
                                                         191, 192, 193, 194, 195, 196, 197, 198}
    Public NoScoreTab32DRF() As Integer = New Integer() {271, 272, 273, 274, 275, 276, 277, 278, _
                                                         279, 280, 281, 282, 283, 284, 285, 286}
    Public EntréesTab32DRF() As Integer = New Integer() {227, 228, 153, 154, 155, 156, 157, 158, _
                                                             159, 160, 161, 162, 163, 164, 165, 166, _
                                                             167, 168, 169, 170, 171, 172, 173, 174, _
                                                             175, 176, 177, 178, 179, 180, 181, 182}
    Public WinSuivTab32SR() As Integer = New Integer() {1, 0, 27, 26, 25, 24, 23, 22, 21, 20, 19, 18, _
                                                        17, 16, 15, 14}
    Public NoScoreTab32SR() As Integer = New Integer() {153, 222, 154, 155, 156, 157, 158, 159, 160, _
                                                        161, 162, 163, 164, 165, 166, 167}
    Public EntréesTab32SR() As Integer = New Integer() {28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, _
                                                        39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, _
                                                        50, 51, 52, 53, 54, 55, 56, 57, 58, 59}
    Public WinSuivTab32RI() As Integer = New Integer() {0, 1, 26, 25, 24, 23, 22, 405, 20, 21, 19, _
                                                        18, 17, 16, 15, 14}
    Public NoScoreTab32RI() As Integer = New Integer() {170, 240, 171, 172, 173, 174, 175, 406, 404, _
                                                        176, 177, 178, 179, 180, 181, 182}
    Public EntréesTab32RI() As Integer = New Integer() {27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, _
                                                        38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, _
                                                        49, 50, 51, 52, 53, 54, 55, 56, 57, 58}
    Public WinSuivTab16DRF() As Integer = New Integer() {102, 103, 104, 105, 106, 107, 108, 109}
    Public NoScoreTab16DRF() As Integer = New Integer() {130, 131, 132, 133, 134, 135, 136, 137}
    Public EntréesTab16DRF() As Integer = New Integer() {86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, _
                                                         98, 99, 100, 101}
    ''' <summary>
    ''' Tab16RI and Tab16DR share the same entry and winner positions and differ only in their score
    ''' labels. Each 16-slot table set pairs 16 first-round labels with 8 winner labels and 8 score
    ''' labels.
    ''' </summary>
    Public WinSuivTab16RI() As Integer = New Integer() {10, 13, 16, 19, 22, 25, 28, 31}
    Public NoScoreTab16RI() As Integer = New Integer() {6, 72, 73, 74, 75, 76, 77, 78}
    Public EntréesTab16RI() As Integer = New Integer() {0, 11, 12, 14, 15, 17, 18, 20, 21, 23, _
                                                        24, 26, 27, 29, 30, 32}
    Public WinSuivTab16DR() As Integer = New Integer() {10, 13, 16, 19, 22, 25, 28, 31}
    Public NoScoreTab16DR() As Integer = New Integer() {6, 64, 65, 66, 67, 68, 69, 70}
    Public EntréesTab16DR() As Integer = New Integer() {0, 11, 12, 14, 15, 17, 18, 20, 21, 23, _
                                                        24, 26, 27, 29, 30, 32}
    Public WinSuivTab16SR() As Integer = New Integer() {9, 12, 15, 18, 21, 24, 27, 30}
    Public NoScoreTab16SR() As Integer = New Integer() {6, 55, 56, 57, 58, 59, 60, 61}
    Public EntréesTab16SR() As Integer = New Integer() {0, 10, 11, 13, 14, 16, 17, 19, 20, 22, _
                                                        23, 25, 26, 28, 29, 31}
    Public WinSuivTab8DRF() As Integer = New Integer() {39, 40, 41, 42}
    Public NoScoreTab8DRF() As Integer = New Integer() {52, 53, 54, 55}
    Public EntréesTab8DRF() As Integer = New Integer() {31, 32, 33, 34, 35, 36, 37, 38}
    ''' <summary>
    ''' The 8-slot layouts have four bouts. For Tab8RI, bout 0 pairs labels 4 and 5, sends its
    ''' winner to label 12 and uses label 54 for the score. Bout 3 pairs labels 10 and 11 into label
    ''' 15, with score label 57.
    ''' </summary>
    Public WinSuivTab8RI() As Integer = New Integer() {12, 13, 14, 15}
    Public NoScoreTab8RI() As Integer = New Integer() {54, 55, 56, 57}
    Public EntréesTab8RI() As Integer = New Integer() {4, 5, 6, 7, 8, 9, 10, 11}
    Public WinSuivTab8DR() As Integer = New Integer() {12, 13, 14, 15}
    Public NoScoreTab8DR() As Integer = New Integer() {48, 49, 50, 51}
    Public EntréesTab8DR() As Integer = New Integer() {4, 5, 6, 7, 8, 9, 10, 11}

    ' ======================================================================
    Function SansExt(ByVal ch As String) As String
        ' ======================================================================
        Dim n As Integer
        ' Cuts at the last dot. "a.b.cat" gives "a.b", a name whose only dot is the first
        ' character gives "", and a name with no dot comes back whole. InStrRev returns 0 when no
        ' dot is found, which the If reads as False.
        n = InStrRev(ch, ".")
        If n Then
            SansExt = Mid(ch, 1, n - 1)
        Else
            SansExt = ch
        End If
    End Function

    ' ---------------------------------------------------------------------------------------------------------------------------------
    Sub AffichetReport(ByVal TypTb As Byte)

        ' Builds the report for layout TypTb, shows it modally in the Form2 viewer, and disposes
        ' the form and the report once the dialog closes. Each of the 21 TypeTab values has a
        ' branch. The bracket layouts get their names through GetReportObject with their three
        ' position tables. The pool layouts Tab2 to Tab6 and Tab2x3 get theirs inside their
        ' TextesTradReportTab routine.
        Dim form As New Form2
        ' This local variable hides the module-level report field, so that field is not touched
        ' here.
        Dim report As Object

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Select Case TypTb
            Case TypeTab.Tab64RI
                report = New Report64RI()
                ' Blanking has to come before the header and name writes. EffaceDonnéesDsReport
                ' empties every black text label, so running it later would erase them.
                EffaceDonnéesDsReport(report)
                ' These six placing strings go to fixed labels of each layout. Every bracket
                ' branch here, and every bracket code in PrintCat, passes the same six values.
                TextesTradReport64RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab64RI, WinSuivTab64RI, NoScoreTab64RI)
            Case TypeTab.Tab64SRF
                report = New Report64SRF()
                EffaceDonnéesDsReport(report)
                TextesTradReport64SRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab64SRF, WinSuivTab64SRF, NoScoreTab64SRF)
            Case TypeTab.Tab64DRF
                report = New Report64DRF()
                EffaceDonnéesDsReport(report)
                TextesTradReport64DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab64DRF, WinSuivTab64DRF, NoScoreTab64DRF)
            Case TypeTab.Tab64DR
                report = New Report64DR()
                EffaceDonnéesDsReport(report)
                TextesTradReport64DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab64DR, WinSuivTab64DR, NoScoreTab64DR)
            Case TypeTab.Tab32DR
                report = New Report32DR()
                EffaceDonnéesDsReport(report)
                TextesTradReport32DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab32DR, WinSuivTab32DR, NoScoreTab32DR)
            Case TypeTab.Tab32DRF
                report = New Report32DRF()
                EffaceDonnéesDsReport(report)
                TextesTradReport32DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab32DRF, WinSuivTab32DRF, NoScoreTab32DRF)
            Case TypeTab.Tab32SR
                report = New Report32SR()
                EffaceDonnéesDsReport(report)
                TextesTradReport32SR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab32SR, WinSuivTab32SR, NoScoreTab32SR)
            Case TypeTab.Tab32RI
                report = New Report32RI()
                EffaceDonnéesDsReport(report)
                TextesTradReport32RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab32RI, WinSuivTab32RI, NoScoreTab32RI)
            Case TypeTab.Tab16DRF
                report = New Report16DRF()
                EffaceDonnéesDsReport(report)
                TextesTradReport16DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab16DRF, WinSuivTab16DRF, NoScoreTab16DRF)
            Case TypeTab.Tab16RI
                report = New Report16RI()
                EffaceDonnéesDsReport(report)
                TextesTradReport16RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab16RI, WinSuivTab16RI, NoScoreTab16RI)
            Case TypeTab.Tab16DR
                report = New Report16DR()
                EffaceDonnéesDsReport(report)
                TextesTradReport16DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab16DR, WinSuivTab16DR, NoScoreTab16DR)
            Case TypeTab.Tab16SR
                report = New Report16SR()
                EffaceDonnéesDsReport(report)
                TextesTradReport16SR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab16SR, WinSuivTab16SR, NoScoreTab16SR)
            Case TypeTab.Tab8DRF
                report = New Report8DRF()
                EffaceDonnéesDsReport(report)
                TextesTradReport8DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab8DRF, WinSuivTab8DRF, NoScoreTab8DRF)
            Case TypeTab.Tab8RI
                report = New Report8RI()
                EffaceDonnéesDsReport(report)
                TextesTradReport8RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab8RI, WinSuivTab8RI, NoScoreTab8RI)
            Case TypeTab.Tab8DR
                report = New Report8DR()
                EffaceDonnéesDsReport(report)
                TextesTradReport8DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                GetReportObject(report, TypTb, EntréesTab8DR, WinSuivTab8DR, NoScoreTab8DR)
            ' Pool layouts have no bout tables. Their header routine also copies gTab(74) onward
            ' into the name labels.
            Case TypeTab.Tab6
                report = New Report6()
                EffaceDonnéesDsReport(report)
                TextesTradReportTab6(report)
            Case TypeTab.Tab5
                report = New Report5()
                EffaceDonnéesDsReport(report)
                TextesTradReportTab5(report)
            Case TypeTab.Tab4
                report = New Report4()
                EffaceDonnéesDsReport(report)
                TextesTradReportTab4(report)
            Case TypeTab.Tab3
                report = New Report3()
                EffaceDonnéesDsReport(report)
                TextesTradReportTab3(report)
            Case TypeTab.Tab2
                report = New Report2()
                EffaceDonnéesDsReport(report)
                TextesTradReportTab2(report)
            Case TypeTab.Tab2x3
                report = New Report2x3()
                EffaceDonnéesDsReport(report)
                TextesTradReportTab2x3(report)
        End Select

        form.CrystalReportViewer1.ReportSource = report
        ' ShowDialog blocks until the user closes the viewer, which is why the form and the report
        ' can be disposed right after it. AfficheNoItems uses Show instead and leaves both alive.
        form.ShowDialog()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        form.Dispose()
        report.Dispose()
    End Sub

    ' ----------------------------------------------------------------------------------------------------------------------------------------------

    Sub GetReportObject(ByRef report As Object, ByVal Typtb As Byte, ByVal Entrées() As Integer, ByVal WinSuiv() As Integer, ByVal NoScore() As Integer)

        ' Writes the first-round names of a bracket from gTab(74 + i) into the Entrées labels. For
        ' a bout with one missing competitor, it also advances the other competitor to the WinSuiv
        ' label and marks the NoScore label. The three tables must belong to the same layout, and
        ' gTab must hold at least 74 plus the length of Entrées items.
        Dim i As Integer
        Dim b As Boolean
        '----------------------------------------------------------

        Select Case Typtb
            ' b marks the layouts whose winner label receives the full trimmed name. The others
            ' keep only the first 10 characters written just before. Tab64DR, Tab32DR, Tab32SR,
            ' Tab32RI and Tab8RI fall into the Else branch.
            Case TypeTab.Tab64RI, TypeTab.Tab64SRF, TypeTab.Tab64DRF, TypeTab.Tab16DRF, TypeTab.Tab16RI, TypeTab.Tab16DR, _
                 TypeTab.Tab8DR, TypeTab.Tab32DRF, TypeTab.Tab8DRF, TypeTab.Tab16SR
                b = True
            Case Else
                b = False
        End Select

        ' Steps over bouts: i is the first competitor and i + 1 the second. Both use the same
        ' winner and score slot, because Int(i / 2) and Int((i + 1) / 2) agree for even i. For i =
        ' 4 they are Int(2) and Int(2.5), both 2.
        For i = 0 To UBound(Entrées) Step 2
            ' Récup nom E1
            MetChDansItem(gTab(74 + i), Entrées(i), report)
            ' Bye for the first competitor: its label shows dashes, the second competitor is
            ' copied to the winner label, and the score label gets seven x characters. gTab itself
            ' is not changed, so the test for the second competitor below still sees the original
            ' values.
            If Trim(gTab(74 + i)) = "" Then
                ' Si E1 vide mettte tirets
                MetChDansItem("- - - - - - - - - - - - - - - - -", Entrées(i), report)
                ' Nom E2 dans case gagnant du suivant 
                MetChDansItem(Mid(Trim(gTab(74 + i + 1)), 1, 10), WinSuiv(Int(i / 2)), report)

                ' Overwrites the 10-character copy just written with the full trimmed name for the
                ' layouts flagged in b. MetChDansItem can still cut it to 10 characters in narrow
                ' labels of the five reports it lists.
                If b Then
                    MetChDansItem(Trim(gTab(74 + i + 1)), WinSuiv(Int(i / 2)), report)
                End If
                ' Rempl la case NoScore de la case Gagant avec xxx...
                MetChDansItem("xxxxxxx", NoScore(Int(i / 2)), report)
            End If
            ' Récup nom E2
            MetChDansItem(gTab(74 + i + 1), Entrées(i + 1), report)
            ' Si E2 vide alors, mettre tirets
            If Trim(gTab(74 + i + 1)) = "" Then
                ' Mirror case for a missing second competitor, which writes ten x characters
                ' instead of seven. When both names are blank, both blocks run. The winner label
                ' ends empty, because each block copies the other's blank name, and the score
                ' label keeps the ten x characters from this second block.
                MetChDansItem("- - - - - - - - - - - - - - - - -", Entrées(i + 1), report)
                ' Nom E1 dans case gagnant du suivant 
                MetChDansItem(Mid(Trim(gTab(74 + i)), 1, 10), WinSuiv(Int((i + 1) / 2)), report)

                If b Then
                    MetChDansItem(Trim(gTab(74 + i)), WinSuiv(Int((i + 1) / 2)), report)
                End If
                ' Rempl la case NoScore de la case Gagant avec xxx...
                MetChDansItem("xxxxxxxxxx", NoScore(Int((i + 1) / 2)), report)
            End If
            ' ....................................................................
        Next
    End Sub

    ' ----------------------------------------------------------------------------------------------------------------------------------------------
    '
    Public Sub MetChDansItem(ByVal Ch As String, ByVal Nb As Integer, ByVal Report As Object)
        ' Sets the text of the object at position Nb in ReportDefinition.ReportObjects. If the
        ' object at that position is not a TextObject, it is left untouched and nothing else
        ' happens.
        Dim lblab As CrystalDecisions.CrystalReports.Engine.TextObject

        If TypeOf (Report.ReportDefinition.ReportObjects.Item(Nb)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
            lblab = Report.ReportDefinition.ReportObjects.Item(Nb)
            lblab.Text = Ch
            Select Case strReportEncours
                Case "Report32RI", "Report32SR", "Report32DR", "Report64DR", "Report64RI"
                    ' The cut applies only when three things hold: strReportEncours names one of
                    ' these five reports, the label is narrower than 1000 twips, and the text has
                    ' more than 10 characters. For example, ABCDEFGHIJKLM (13 characters) becomes
                    ' ABCDEFGHIJ. Otherwise the text set above stays as given.
                    If lblab.Width < 1000 And Len(Ch) > 10 Then lblab.Text = FormatText10(Ch)
            Case Else
                lblab.Text = Ch
            End Select
        End If

    End Sub
    ' --------------------------------------------------------------------------
    Sub MetIdItemsDansDeReport(ByRef Report As Object)
        ' Diagnostic fill: each text object shows its own position in ReportObjects. That is the
        ' number the position tables and the TextesTradReport routines pass to MetChDansItem.
        ' AfficheNoItems uses it to find where a label sits after the report design changes.
        Dim RepObjTxT As CrystalDecisions.CrystalReports.Engine.ReportObject

        Dim lblab As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim i As Integer
        Dim s As String

        For i = 0 To Report.ReportDefinition.ReportObjects.Count() - 1
            RepObjTxT = Report.ReportDefinition.ReportObjects.Item(i)

            If TypeOf (Report.ReportDefinition.ReportObjects.Item(i)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
                s = RepObjTxT.Name
                lblab = Report.ReportDefinition.ReportObjects.Item(i)
                lblab.Text = CStr(i)
            End If
        Next
    End Sub

    ' ----------------

    Sub EffaceDonnéesDsReport(ByRef Report As Object)
        ' Clears design-time text from a fresh report before real data is written. Any black text
        ' label is emptied outright. Any text label of any colour whose text starts with TEXT,
        ' GAGN or PREM, in any letter case, is emptied too. Labels of other colours with other
        ' texts keep their design text, which is how fixed captions survive.
        Dim i As Integer
        Dim RepObjTxT As CrystalDecisions.CrystalReports.Engine.ReportObject
        Dim lblab As CrystalDecisions.CrystalReports.Engine.TextObject

        For i = 0 To Report.ReportDefinition.ReportObjects.Count() - 1

            RepObjTxT = Report.ReportDefinition.ReportObjects.Item(i)

            If TypeOf (Report.ReportDefinition.ReportObjects.Item(i)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
                lblab = Report.ReportDefinition.ReportObjects.Item(i)
                ' The comparison is on the exact ARGB value, so a label that only looks black,
                ' such as a very dark grey, is not cleared by this test.
                Select Case lblab.Color.ToArgb()
                    Case Color.Black.ToArgb()
                        lblab.Text = ""
                End Select

                ' UCase makes this test ignore letter case, so Texte12 and gagnant are both
                ' cleared. Black labels were already emptied above, so this mainly catches
                ' coloured placeholders.
                If UCase(Mid(lblab.Text, 1, 4)) = "TEXT" Or UCase(Mid(lblab.Text, 1, 4)) = "GAGN" _
                    Or UCase(Mid(lblab.Text, 1, 4)) = "PREM" Then
                    MetChDansItem("", i, Report)
                End If
            End If
        Next
    End Sub


    ' -------------------------------------------------------------------------------------------------------------------------------------
    Function DateF() As String
        ' Current local date and time in the culture's general pattern: short date followed by
        ' short time, without seconds.
        Return System.DateTime.Now.ToString("g")
    End Function

    ' ---------------------------------------------------------------------------------------------------------------------------------

    Function FormateTitle(ByVal ch As String) As String

        ' Mettre en ug : Logiciel de Gestion sportive Compétiteurs (max 21c/l) 
        ' Si Mais c.à.d pas d'blc dans les 21 premiers caract
        ' Ramener au titre les caractr prenant à l'aret 
        ' Ramener tout au blc le plus proche sur la gauche sans mettre de
        ' blc als caractère 21
        ' Réafecter des blc pour compl à 40 caractr 
        '-------------------------------------------------------------------------------

        Dim i3, i0 As Integer
        ' Pads a title with spaces so that it breaks into lines of 21 characters without splitting
        ' a word, handling at most two breaks. A title shorter than 21 characters comes back
        ' trimmed, and one of exactly 21 characters also comes back unchanged. nn is a Byte, so
        ' the trimmed title, and the padded one measured again below, must stay within 255
        ' characters.
        Dim ch1, ch2 As String
        Dim nn As Byte
        ch = Trim(ch)
        nn = Len(ch)
        If nn < 21 Then Return ch
        If nn > 21 Then
            ' If column 21 falls inside a word, i3 walks back to the space before it while i0
            ' counts the letters passed. Then i0 spaces are inserted so that the word begins at
            ' column 22. Example: 17 A's, a space and 8 B's (26 characters) has a B at column 21.
            ' The loop stops at the space in column 18 with i0 = 3, and the B's move to columns 22
            ' to 29.
            If Mid(ch, 21, 1) <> " " Then
                i0 = 0
                ' When columns 1 to 21 hold no space, the loop runs out with i3 = 0 and i0 = 21.
                ' ch1 is then empty and 21 spaces go in front, so the whole text starts on the
                ' second line.
                For i3 = 21 To 1 Step -1
                    If Mid(ch, i3, 1) = " " Then
                        Exit For
                    Else
                        i0 = i0 + 1
                    End If
                Next i3
                ch1 = Mid(ch, 1, i3)
                ch2 = Mid(ch, i3 + 1, nn - i3)
                ch = ch1 + Space(i0) + ch2
            End If
        End If

        nn = Len(ch)
        ' Second break around column 42, searched back only to column 22 so it stays within the
        ' second line. i0 starts at 2, so the moved word begins at column 45 rather than 43. A
        ' space at column 38 with letters on 39 to 42 gives i0 = 6, and 38 + 6 + 1 = 45. With no
        ' space in columns 22 to 42, i3 ends at 21 and 23 spaces are inserted, which also moves
        ' column 22 to 45.
        If nn > 42 Then
            If Mid(ch, 42, 1) <> " " Then
                i0 = 2
                For i3 = 42 To 22 Step -1
                    If Mid(ch, i3, 1) = " " Then
                        Exit For
                    Else
                        i0 = i0 + 1
                    End If
                Next
                ch1 = Mid(ch, 1, i3)
                ch2 = Mid(ch, i3 + 1, nn - i3)
                ch = ch1 + Space(i0) + ch2
            End If
        End If

        FormateTitle = ch

    End Function
    ' ----------------------------------------------------------------------------------------------------------------------------

    Sub AfficheResults(ByVal TbForm(,) As String, ByVal TabReport(,) As Integer, ByVal Report As Object, ByVal Spécial As Boolean)
        ' Copies a results grid into the report: TabReport(r, c) is the ReportObjects position for
        ' the cell TbForm(r, c), with four columns per row. Both arrays are read over the rows of
        ' TabReport. A cell is written only while its label is blank or still shows a placeholder
        ' starting with TEXT, text, 2222, 1111 or 1000, so labels already filled keep their
        ' content. Report must be a ReportDocument for the CType below.
        Dim L, Col, nLc, nline As Integer
        Dim strTxt As String
        Dim lblab As CrystalDecisions.CrystalReports.Engine.TextObject

        With CType(Report, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            nLc = UBound(TabReport)
            ' nLc is the upper bound of the first dimension, so a 64-row table gives 63. The
            ' Spécial branches compare this value, not the row count, with 50 and 40.
            For Nline = 0 To nLc
                For Col = 0 To 3
                    If TypeOf (.ReportDefinition.ReportObjects.Item(TabReport(Nline, Col))) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
                        lblab = .ReportDefinition.ReportObjects.Item(TabReport(Nline, Col))
                    Else
                        ' Continue For moves on to the next column, skipping positions that hold
                        ' something other than a text object.
                        Continue For
                    End If

                    If Not Spécial Then
                        strTxt = TbForm(Nline, Col)
                        ' Unlike EffaceDonnéesDsReport, this prefix test is case-sensitive. Only
                        ' TEXT and text count, so a label reading Text5 is treated as already
                        ' filled.
                        If lblab.Text = "" Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                            Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                            MetChDansItem(strTxt, TabReport(Nline, Col), Report)
                        End If
                    Else
                        ' With Spécial set, the layout is inferred from nLc and some cells are cut
                        ' to 10 characters. Column 2 is cut on 1-based rows 1 to 24 and 33 to 36
                        ' when nLc exceeds 50, and on rows 1 to 28 otherwise. Columns 0 and 1 are
                        ' cut on rows 17 to 24, 33 to 36, 45 and 46 above 50, on rows 17 to 28, 39
                        ' and 40 above 40, and on rows 17 to 30 otherwise. Column 3 is never cut
                        ' here.
                        Select Case Col
                            Case 2
                                Select Case nLc
                                    Case Is > 50
                                        L = Nline + 1
                                        Select Case L
                                            Case 1 To 24, 33 To 36
                                                If lblab.Text = "" _
                                                        Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(FormatText10(TbForm(Nline, Col)), TabReport(Nline, Col), Report)
                                                End If
                                            Case Else
                                                If lblab.Text = "" _
                                                        Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(TbForm(Nline, Col), TabReport(Nline, Col), Report)
                                                End If
                                        End Select
                                    Case Else
                                        L = Nline + 1
                                        Select Case L
                                            Case 1 To 28
                                                If lblab.Text = "" _
                                                        Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(FormatText10(TbForm(Nline, Col)), TabReport(Nline, Col), Report)
                                                End If
                                            Case Else
                                                If lblab.Text = "" _
                                                        Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(TbForm(Nline, Col), TabReport(Nline, Col), Report)
                                                End If
                                        End Select
                                End Select

                            Case 0, 1
                                Select Case nLc
                                    ' Is > 50 is tested before Is > 40, so a table with nLc of 63
                                    ' takes only the first branch. Swapping the cases would send
                                    ' it to the second.
                                    Case Is > 50
                                        Select Case Nline + 1
                                            Case 17, 18, 19, 20, 21, 22, 23, 24, 33, 34, 35, 36, 45, 46
                                                If lblab.Text = "" Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(FormatText10(TbForm(Nline, Col)), TabReport(Nline, Col), Report)
                                                End If
                                            Case Else
                                                If lblab.Text = "" _
                                                        Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(TbForm(Nline, Col), TabReport(Nline, Col), Report)
                                                End If
                                        End Select
                                    Case Is > 40
                                        Select Case Nline + 1
                                            Case 17 To 28, 39, 40
                                                If lblab.Text = "" Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(FormatText10(TbForm(Nline, Col)), TabReport(Nline, Col), Report)
                                                End If
                                            Case Else
                                                If lblab.Text = "" Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(TbForm(Nline, Col), TabReport(Nline, Col), Report)
                                                End If
                                        End Select
                                    Case Else
                                        Select Case Nline + 1
                                            Case 17 To 30
                                                If lblab.Text = "" Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(FormatText10(TbForm(Nline, Col)), TabReport(Nline, Col), Report)
                                                End If
                                            Case Else
                                                If lblab.Text = "" Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                                    MetChDansItem(TbForm(Nline, Col), TabReport(Nline, Col), Report)
                                                End If
                                        End Select
                                End Select

                            Case 3
                                If lblab.Text = "" Or Mid(lblab.Text, 1, 4) = "TEXT" Or Mid(lblab.Text, 1, 4) = "2222" _
                                        Or Mid(lblab.Text, 1, 4) = "1111" Or Mid(lblab.Text, 1, 4) = "1000" Or Mid(lblab.Text, 1, 4) = "text" Then
                                    MetChDansItem(TbForm(Nline, Col), TabReport(Nline, Col), Report)
                                End If
                        End Select
                    End If
                Next
            Next
        End With

    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------------
    Function NumToTextForReport32(ByVal Num As String, ByVal TbForm(,) As String) As String
        ' --------------------------------------------------------------------------------------------------------
        'Résultat ex: num "25" renvoie le nom du concurrent correspondant

        Dim nNum As Integer
        ' CInt raises InvalidCastException on a non-numeric Num. Odd numbers read column 0 and
        ' even ones column 1: "25" gives TbForm(12, 0), and "24" gives TbForm(11, 1).
        nNum = CInt(Num)
        ' Case Else is reached only for negative numbers, since VB's Mod keeps the sign of the
        ' dividend (-3 Mod 2 is -1). Num must be at least 1 to land on row 0 or above.
        Select Case (nNum Mod 2)
            Case 0
                NumToTextForReport32 = TbForm(CInt(nNum / 2) - 1, 1)
            Case 1
                NumToTextForReport32 = TbForm(CInt((nNum - 1) / 2), 0)
            Case Else
                NumToTextForReport32 = TbForm(nNum - 1, 0)
        End Select

    End Function

    ''' <summary>
    ''' Inverse of NumToTextForReport32 over a 32-entrant grid. It scans rows 0 to 15, where column
    ''' 0 gives odd numbers and column 1 even ones. A name at TbForm(12, 0) returns 25, and one at
    ''' TbForm(11, 1) returns 24. The first match wins, checking column 0 before column 1 in each
    ''' row, so a duplicated name returns its earliest slot. A name not found returns 0. TbForm
    ''' needs at least 16 rows and 2 columns.
    ''' </summary>
    Function TextToNumForReport32(ByVal Entrée As String, ByVal TbForm(,) As String) As String
        '---------------------------------------------------------------------------------------------------------

        Dim i As Integer

        For i = 0 To 15
            If TbForm(i, 0) = Entrée Then
                Return CStr((i + 1) * 2 - 1)
            ElseIf TbForm(i, 1) = Entrée Then
                Return CStr((i + 1) * 2)
            End If
        Next
        Return CStr(0)

    End Function

    ''' <summary>
    ''' Header for the 64RI sheet: category caption, title, date, competitor count with its caption,
    ''' a few translated captions and the six placing strings pl1 to pl6. The date is gTab(4)
    ''' converted by AAAAMMJJHHMMSSVersDateSys. Each number is a fixed ReportObjects position in
    ''' this layout. Check them again, for instance with AfficheNoItems, whenever objects are added
    ''' to or removed from the report design.
    ''' </summary>
    Sub TextesTradReport64RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        ' Every header routine starts with this line. When NomCat is blank, it is filled from the
        ' file name of gPthFichCat without folder or extension, so a path ending in U15.cat gives
        ' U15. The module field keeps that value for later reports too.
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 175, report)
        MetChDansItem(Title, 307, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 308, report)
        ' Leading zeros such as 037 are ordinary decimal literals in VB, so this is position 37.
        MetChDansItem(TabLangCur(36), 037, report)
        ' Str puts a leading space before a non-negative number, so a count of 12 appears as a
        ' space, 12, then the caption TabLangCur(62).
        MetChDansItem(Str(nConcurrents) & TabLangCur(62), 243, report)
        MetChDansItem(TabLangCur(52), 035, report)
        MetChDansItem(TabLangCur(56), 034, report)
        MetChDansItem(pl1, 169, report)
        MetChDansItem(pl2, 170, report)
        MetChDansItem(pl3, 171, report)
        MetChDansItem(pl4, 172, report)
        MetChDansItem(TabLangCur(51), 520, report)
        MetChDansItem(TabLangCur(51), 521, report)
        MetChDansItem(pl5, 173, report)
        MetChDansItem(pl6, 174, report)
    End Sub
    ''' <summary>
    ''' Header for the 64DRF sheet. Besides the fields shared with 64RI, it writes the translated
    ''' captions TabLangCur(39) to (42), (45) to (50) and (57) to (60) into fixed labels. The count
    ''' is followed by TabLangCur(61) rather than (62).
    ''' </summary>
    Sub TextesTradReport64DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 239, report)
        MetChDansItem(Title, 437, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 438, report)
        MetChDansItem(TabLangCur(36), 101, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(61), 357, report)
        MetChDansItem(TabLangCur(52), 091, report)
        MetChDansItem(TabLangCur(56), 078, report)
        MetChDansItem(pl1, 233, report)
        MetChDansItem(pl2, 234, report)
        MetChDansItem(pl3, 235, report)
        MetChDansItem(pl4, 236, report)
        MetChDansItem(TabLangCur(51), 092, report)
        MetChDansItem(TabLangCur(51), 093, report)
        MetChDansItem(pl5, 237, report)
        MetChDansItem(pl6, 238, report)
        MetChDansItem(TabLangCur(45), 098, report)
        MetChDansItem(TabLangCur(46), 099, report)
        MetChDansItem(TabLangCur(47), 096, report)
        MetChDansItem(TabLangCur(48), 097, report)
        MetChDansItem(TabLangCur(39), 083, report)
        MetChDansItem(TabLangCur(40), 084, report)
        MetChDansItem(TabLangCur(41), 085, report)
        MetChDansItem(TabLangCur(42), 086, report)
        MetChDansItem(TabLangCur(57), 079, report)
        MetChDansItem(TabLangCur(58), 080, report)
        MetChDansItem(TabLangCur(59), 081, report)
        MetChDansItem(TabLangCur(60), 082, report)
        MetChDansItem(TabLangCur(49), 094, report)
        MetChDansItem(TabLangCur(50), 095, report)
    End Sub
    ''' <summary>
    ''' Header for the 64DR sheet. It carries two copies of the category caption (510 and 619), of
    ''' TabLangCur(36) (509 and 618) and of the competitor count (512 and 620). A change to one of
    ''' these texts has to go to both positions.
    ''' </summary>
    Sub TextesTradReport64DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 510, report)
        MetChDansItem(NomCat, 619, report)
        MetChDansItem(Title, 516, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 517, report)
        MetChDansItem(TabLangCur(36), 509, report)
        MetChDansItem(TabLangCur(36), 618, report)
        MetChDansItem(TabLangCur(52), 605, report)
        MetChDansItem(TabLangCur(43), 508, report)
        MetChDansItem(TabLangCur(51), 560, report)
        MetChDansItem(TabLangCur(51), 604, report)
        MetChDansItem(pl1, 612, report)
        MetChDansItem(pl2, 613, report)
        MetChDansItem(pl3, 614, report)
        MetChDansItem(pl4, 615, report)
        MetChDansItem(pl5, 616, report)
        MetChDansItem(pl6, 617, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(61), 512, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(61), 620, report)
        MetChDansItem(TabLangCur(44), 511, report)
        MetChDansItem(TabLangCur(55), 621, report)
        MetChDansItem(TabLangCur(45), 556, report)
        MetChDansItem(TabLangCur(46), 557, report)
        MetChDansItem(TabLangCur(47), 601, report)
        MetChDansItem(TabLangCur(48), 603, report)
        MetChDansItem(TabLangCur(39), 504, report)
        MetChDansItem(TabLangCur(40), 505, report)
        MetChDansItem(TabLangCur(41), 506, report)
        MetChDansItem(TabLangCur(42), 507, report)
        MetChDansItem(TabLangCur(38), 515, report)
        MetChDansItem(TabLangCur(49), 547, report)
        MetChDansItem(TabLangCur(50), 599, report)
    End Sub
    ''' <summary>
    ''' Header for the 64SRF sheet. The count is followed by TabLangCur(32), and the only round
    ''' captions are TabLangCur(39) and (40).
    ''' </summary>
    Sub TextesTradReport64SRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 198, report)
        MetChDansItem(Title, 363, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 364, report)
        MetChDansItem(TabLangCur(36), 060, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(32), 291, report)
        MetChDansItem(TabLangCur(52), 054, report)
        MetChDansItem(TabLangCur(56), 049, report)
        MetChDansItem(pl1, 192, report)
        MetChDansItem(pl2, 193, report)
        MetChDansItem(pl3, 194, report)
        MetChDansItem(pl4, 195, report)
        MetChDansItem(pl5, 196, report)
        MetChDansItem(pl6, 197, report)
        MetChDansItem(TabLangCur(51), 055, report)
        MetChDansItem(TabLangCur(51), 056, report)
        MetChDansItem(TabLangCur(39), 050, report)
        MetChDansItem(TabLangCur(40), 051, report)
    End Sub
    ''' <summary>
    ''' Header for the 32DRF sheet. It follows the 64DRF pattern with this layout's own positions,
    ''' and TabLangCur(76) follows the count.
    ''' </summary>
    Sub TextesTradReport32DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 226, report)
        MetChDansItem(Title, 385, report)
        MetChDansItem(TabLangCur(36), 152, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 386, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(76), 341, report)
        MetChDansItem(TabLangCur(52), 142, report)
        MetChDansItem(TabLangCur(56), 129, report)
        MetChDansItem(TabLangCur(51), 143, report)
        MetChDansItem(TabLangCur(51), 144, report)
        MetChDansItem(pl1, 220, report)
        MetChDansItem(pl2, 221, report)
        MetChDansItem(pl3, 222, report)
        MetChDansItem(pl4, 223, report)
        MetChDansItem(pl5, 224, report)
        MetChDansItem(pl6, 225, report)
        MetChDansItem(TabLangCur(45), 149, report)
        MetChDansItem(TabLangCur(46), 150, report)
        MetChDansItem(TabLangCur(47), 147, report)
        MetChDansItem(TabLangCur(48), 148, report)
        MetChDansItem(TabLangCur(57), 130, report)
        MetChDansItem(TabLangCur(58), 131, report)
        MetChDansItem(TabLangCur(59), 132, report)
        MetChDansItem(TabLangCur(60), 133, report)
        MetChDansItem(TabLangCur(39), 134, report)
        MetChDansItem(TabLangCur(40), 135, report)
        MetChDansItem(TabLangCur(41), 136, report)
        MetChDansItem(TabLangCur(42), 137, report)
        MetChDansItem(TabLangCur(49), 145, report)
        MetChDansItem(TabLangCur(50), 146, report)
    End Sub
    ''' <summary>
    ''' Header for the 32DR sheet. It writes TabLangCur(43) where the DRF sheets use (56), and it
    ''' has no (57) to (60) captions. pl1 goes to 302 while pl2 to pl6 sit at 289 to 293, so the
    ''' placing labels are not contiguous.
    ''' </summary>
    Sub TextesTradReport32DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 274, report)
        MetChDansItem(Title, 303, report)
        MetChDansItem(TabLangCur(36), 273, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 304, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(76), 296, report)
        MetChDansItem(TabLangCur(52), 295, report)
        MetChDansItem(TabLangCur(43), 297, report)
        MetChDansItem(TabLangCur(51), 298, report)
        MetChDansItem(TabLangCur(51), 299, report)
        MetChDansItem(pl1, 302, report)
        MetChDansItem(pl2, 289, report)
        MetChDansItem(pl3, 290, report)
        MetChDansItem(pl4, 291, report)
        MetChDansItem(pl5, 292, report)
        MetChDansItem(pl6, 293, report)
        MetChDansItem(TabLangCur(45), 285, report)
        MetChDansItem(TabLangCur(46), 286, report)
        MetChDansItem(TabLangCur(47), 287, report)
        MetChDansItem(TabLangCur(48), 288, report)
        MetChDansItem(TabLangCur(39), 275, report)
        MetChDansItem(TabLangCur(40), 276, report)
        MetChDansItem(TabLangCur(41), 277, report)
        MetChDansItem(TabLangCur(42), 278, report)
        MetChDansItem(TabLangCur(49), 284, report)
        MetChDansItem(TabLangCur(50), 283, report)
    End Sub
    ''' <summary>
    ''' Header for the 32SR sheet, with TabLangCur(79) after the count. As in 32DR, pl1 (232) sits
    ''' apart from pl2 to pl6 (223 to 227).
    ''' </summary>
    Sub TextesTradReport32SR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 220, report)
        MetChDansItem(Title, 233, report)
        MetChDansItem(TabLangCur(36), 219, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 234, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(79), 230, report)
        MetChDansItem(TabLangCur(52), 229, report)
        MetChDansItem(TabLangCur(43), 231, report)
        MetChDansItem(TabLangCur(51), 263, report)
        MetChDansItem(TabLangCur(51), 264, report)
        MetChDansItem(pl1, 232, report)
        MetChDansItem(pl2, 223, report)
        MetChDansItem(pl3, 224, report)
        MetChDansItem(pl4, 225, report)
        MetChDansItem(pl5, 226, report)
        MetChDansItem(pl6, 227, report)
        MetChDansItem(TabLangCur(39), 265, report)
        MetChDansItem(TabLangCur(40), 266, report)
    End Sub
    ''' <summary>
    ''' Header for the 32RI sheet: TabLangCur(77) after the count, and two copies of TabLangCur(51)
    ''' at 250 and 371. It writes none of the round captions from TabLangCur(39) onward.
    ''' </summary>
    Sub TextesTradReport32RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(Title, 402, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 403, report)
        MetChDansItem(NomCat, 236, report)
        MetChDansItem(TabLangCur(36), 235, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(77), 248, report)
        MetChDansItem(TabLangCur(52), 247, report)
        MetChDansItem(TabLangCur(43), 249, report)
        MetChDansItem(TabLangCur(51), 250, report)
        MetChDansItem(TabLangCur(51), 371, report)
        MetChDansItem(pl1, 251, report)
        MetChDansItem(pl2, 241, report)
        MetChDansItem(pl3, 242, report)
        MetChDansItem(pl4, 243, report)
        MetChDansItem(pl5, 244, report)
        MetChDansItem(pl6, 245, report)
    End Sub
    ''' <summary>
    ''' Header for the 16RI sheet, with TabLangCur(80) after the count. 16RI, 16DR and 16SR use
    ''' positions 1 to 5 and 7 for the same header fields. 16DRF places them elsewhere.
    ''' </summary>
    Sub TextesTradReport16RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 3, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 4, report)
        MetChDansItem(Str(nConcurrents) + TabLangCur(80), 9, report)
        MetChDansItem(TabLangCur(52), 7, report)
        MetChDansItem(TabLangCur(43), 136, report)
        MetChDansItem(TabLangCur(51), 134, report)
        MetChDansItem(TabLangCur(51), 135, report)
        MetChDansItem(pl1, 5, report)
        MetChDansItem(pl2, 129, report)
        MetChDansItem(pl3, 130, report)
        MetChDansItem(pl4, 131, report)
        MetChDansItem(pl5, 132, report)
        MetChDansItem(pl6, 133, report)
    End Sub
    ''' <summary>
    ''' Header for the 16DRF sheet: the same caption set as 32DRF and 64DRF at this layout's
    ''' positions, with TabLangCur(81) after the count.
    ''' </summary>
    Sub TextesTradReport16DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 129, report)
        MetChDansItem(Title, 172, report)
        MetChDansItem(TabLangCur(36), 85, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 173, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(81), 148, report)
        MetChDansItem(TabLangCur(52), 75, report)
        MetChDansItem(TabLangCur(56), 62, report)
        MetChDansItem(TabLangCur(51), 76, report)
        MetChDansItem(TabLangCur(51), 77, report)
        MetChDansItem(pl1, 123, report)
        MetChDansItem(pl2, 124, report)
        MetChDansItem(pl3, 125, report)
        MetChDansItem(pl4, 126, report)
        MetChDansItem(pl5, 127, report)
        MetChDansItem(pl6, 128, report)
        MetChDansItem(TabLangCur(45), 82, report)
        MetChDansItem(TabLangCur(46), 83, report)
        MetChDansItem(TabLangCur(47), 80, report)
        MetChDansItem(TabLangCur(48), 81, report)
        MetChDansItem(TabLangCur(57), 63, report)
        MetChDansItem(TabLangCur(58), 64, report)
        MetChDansItem(TabLangCur(59), 65, report)
        MetChDansItem(TabLangCur(60), 66, report)
        MetChDansItem(TabLangCur(39), 67, report)
        MetChDansItem(TabLangCur(40), 68, report)
        MetChDansItem(TabLangCur(41), 69, report)
        MetChDansItem(TabLangCur(42), 70, report)
        MetChDansItem(TabLangCur(49), 78, report)
        MetChDansItem(TabLangCur(50), 79, report)
    End Sub
    ''' <summary>
    ''' Header for the 16DR sheet: TabLangCur(85) after the count, plus the round captions (39) to
    ''' (42) and (45) to (50).
    ''' </summary>
    Sub TextesTradReport16DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 3, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 4, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(85), 9, report)
        MetChDansItem(TabLangCur(52), 7, report)
        MetChDansItem(TabLangCur(43), 120, report)
        MetChDansItem(TabLangCur(51), 118, report)
        MetChDansItem(TabLangCur(51), 119, report)
        MetChDansItem(pl1, 5, report)
        MetChDansItem(pl2, 113, report)
        MetChDansItem(pl3, 114, report)
        MetChDansItem(pl4, 115, report)
        MetChDansItem(pl5, 116, report)
        MetChDansItem(pl6, 117, report)
        MetChDansItem(TabLangCur(45), 145, report)
        MetChDansItem(TabLangCur(46), 146, report)
        MetChDansItem(TabLangCur(47), 147, report)
        MetChDansItem(TabLangCur(48), 148, report)
        MetChDansItem(TabLangCur(39), 141, report)
        MetChDansItem(TabLangCur(40), 142, report)
        MetChDansItem(TabLangCur(41), 143, report)
        MetChDansItem(TabLangCur(42), 144, report)
        MetChDansItem(TabLangCur(49), 149, report)
        MetChDansItem(TabLangCur(50), 150, report)
    End Sub
    ''' <summary>
    ''' Header for the 16SR sheet: TabLangCur(88) after the count. It also writes captions (86) and
    ''' (87), which no other routine here uses, along with (39) and (40).
    ''' </summary>
    Sub TextesTradReport16SR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 3, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 4, report)
        MetChDansItem(Str(nConcurrents) + TabLangCur(88), 8, report)
        MetChDansItem(TabLangCur(52), 7, report)
        MetChDansItem(TabLangCur(43), 103, report)
        MetChDansItem(TabLangCur(51), 101, report)
        MetChDansItem(TabLangCur(51), 102, report)
        MetChDansItem(pl1, 5, report)
        MetChDansItem(pl2, 96, report)
        MetChDansItem(pl3, 97, report)
        MetChDansItem(pl4, 98, report)
        MetChDansItem(pl5, 99, report)
        MetChDansItem(pl6, 100, report)
        MetChDansItem(TabLangCur(86), 120, report)
        MetChDansItem(TabLangCur(87), 121, report)
        MetChDansItem(TabLangCur(39), 118, report)
        MetChDansItem(TabLangCur(40), 119, report)
    End Sub
    ''' <summary>
    ''' Header for the 8DRF sheet, with TabLangCur(89) after the count. The title goes to position
    ''' 4, the count to 5 and the date to 6.
    ''' </summary>
    Sub TextesTradReport8DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 4, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 6, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(89), 5, report)
        MetChDansItem(TabLangCur(52), 80, report)
        MetChDansItem(TabLangCur(56), 65, report)
        MetChDansItem(TabLangCur(51), 70, report)
        MetChDansItem(TabLangCur(51), 71, report)
        MetChDansItem(pl1, 8, report)
        MetChDansItem(pl2, 9, report)
        MetChDansItem(pl3, 10, report)
        MetChDansItem(pl4, 11, report)
        MetChDansItem(pl5, 12, report)
        MetChDansItem(pl6, 13, report)
        MetChDansItem(TabLangCur(45), 66, report)
        MetChDansItem(TabLangCur(46), 67, report)
        MetChDansItem(TabLangCur(47), 68, report)
        MetChDansItem(TabLangCur(48), 69, report)
        MetChDansItem(TabLangCur(49), 98, report)
        MetChDansItem(TabLangCur(50), 99, report)
        MetChDansItem(TabLangCur(39), 61, report)
        MetChDansItem(TabLangCur(40), 62, report)
        MetChDansItem(TabLangCur(41), 63, report)
        MetChDansItem(TabLangCur(42), 64, report)
    End Sub
    ''' <summary>
    ''' Header for the 8RI sheet. Its positions start at 0: TabLangCur(36) at 0, category at 1,
    ''' title at 2 and date at 3. TabLangCur(34) follows the count.
    ''' </summary>
    Sub TextesTradReport8RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 1, report)
        MetChDansItem(Title, 2, report)
        MetChDansItem(TabLangCur(36), 0, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(34), 40, report)
        MetChDansItem(TabLangCur(52), 53, report)
        MetChDansItem(TabLangCur(43), 84, report)
        MetChDansItem(TabLangCur(51), 82, report)
        MetChDansItem(TabLangCur(51), 83, report)
        MetChDansItem(pl1, 47, report)
        MetChDansItem(pl2, 48, report)
        MetChDansItem(pl3, 49, report)
        MetChDansItem(pl4, 50, report)
        MetChDansItem(pl5, 51, report)
        MetChDansItem(pl6, 52, report)
    End Sub
    ''' <summary>
    ''' Header for the 8DR sheet. It uses the same first four positions as 8RI, TabLangCur(90) after
    ''' the count, and the round captions (39) to (42) and (45) to (50).
    ''' </summary>
    Sub TextesTradReport8DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat, 1, report)
        MetChDansItem(Title, 2, report)
        MetChDansItem(TabLangCur(36), 0, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(Str(nConcurrents) & TabLangCur(90), 34, report)
        MetChDansItem(TabLangCur(52), 47, report)
        MetChDansItem(TabLangCur(43), 68, report)
        MetChDansItem(TabLangCur(51), 66, report)
        MetChDansItem(TabLangCur(51), 67, report)
        MetChDansItem(pl1, 41, report)
        MetChDansItem(pl2, 42, report)
        MetChDansItem(pl3, 43, report)
        MetChDansItem(pl4, 44, report)
        MetChDansItem(pl5, 45, report)
        MetChDansItem(pl6, 46, report)
        MetChDansItem(TabLangCur(45), 77, report)
        MetChDansItem(TabLangCur(46), 78, report)
        MetChDansItem(TabLangCur(47), 79, report)
        MetChDansItem(TabLangCur(48), 80, report)
        MetChDansItem(TabLangCur(49), 91, report)
        MetChDansItem(TabLangCur(50), 92, report)
        MetChDansItem(TabLangCur(39), 69, report)
        MetChDansItem(TabLangCur(40), 70, report)
        MetChDansItem(TabLangCur(41), 71, report)
        MetChDansItem(TabLangCur(42), 72, report)
    End Sub
    ''' <summary>
    ''' Pool sheet for six competitors. Unlike the bracket headers, it also writes the names
    ''' gTab(74) to gTab(79) into labels 102 to 107, so this call alone fills the sheet on screen.
    ''' PrintCat calls it and then overwrites those six labels from CHP.
    ''' </summary>
    Sub TextesTradReportTab6(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 102, report)
        MetChDansItem(gTab(75), 103, report)
        MetChDansItem(gTab(76), 104, report)
        MetChDansItem(gTab(77), 105, report)
        MetChDansItem(gTab(78), 106, report)
        MetChDansItem(gTab(79), 107, report)
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(91), 101, report)
        MetChDansItem(TabLangCur(52), 196, report)
    End Sub
    ''' <summary>
    ''' Five-competitor pool: the names gTab(74) to gTab(78) go to labels 68 to 72.
    ''' </summary>
    Sub TextesTradReportTab5(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 68, report)
        MetChDansItem(gTab(75), 69, report)
        MetChDansItem(gTab(76), 70, report)
        MetChDansItem(gTab(77), 71, report)
        MetChDansItem(gTab(78), 72, report)
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(91), 67, report)
        MetChDansItem(TabLangCur(52), 131, report)
    End Sub
    ''' <summary>
    ''' Four-competitor pool: names go to labels 81 to 84, and TabLangCur(92) is written to both 134
    ''' and 135.
    ''' </summary>
    Sub TextesTradReportTab4(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 81, report)
        MetChDansItem(gTab(75), 82, report)
        MetChDansItem(gTab(76), 83, report)
        MetChDansItem(gTab(77), 84, report)
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(92), 134, report)
        MetChDansItem(TabLangCur(92), 135, report)
        MetChDansItem(TabLangCur(91), 49, report)
        MetChDansItem(TabLangCur(52), 133, report)
    End Sub
    ''' <summary>
    ''' Three-competitor pool: names go to labels 45 to 47, and TabLangCur(92) is written to both 77
    ''' and 78.
    ''' </summary>
    Sub TextesTradReportTab3(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 45, report)
        MetChDansItem(gTab(75), 46, report)
        MetChDansItem(gTab(76), 47, report)
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(92), 77, report)
        MetChDansItem(TabLangCur(92), 78, report)
        MetChDansItem(TabLangCur(91), 27, report)
        MetChDansItem(TabLangCur(52), 76, report)
    End Sub
    ''' <summary>
    ''' Two-competitor sheet: names go to labels 4 and 7. It writes neither TabLangCur(91) nor (92).
    ''' </summary>
    Sub TextesTradReportTab2(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 4, report)
        MetChDansItem(gTab(75), 7, report)
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(52), 12, report)
    End Sub
    ''' <summary>
    ''' Sheet with two groups of three: gTab(74) to (76) go to labels 108, 115 and 116, and gTab(77)
    ''' to (79) go to 45, 46 and 47. Labels 158 to 161 are set to empty text, which also clears any
    ''' coloured design text that EffaceDonnéesDsReport left there.
    ''' </summary>
    Sub TextesTradReportTab2x3(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(System.IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 108, report)
        MetChDansItem(gTab(75), 115, report)
        MetChDansItem(gTab(76), 116, report)
        MetChDansItem(gTab(77), 45, report)
        MetChDansItem(gTab(78), 46, report)
        MetChDansItem(gTab(79), 47, report)
        MetChDansItem(NomCat, 2, report)
        MetChDansItem(Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(92), 70, report)
        MetChDansItem(TabLangCur(92), 71, report)
        MetChDansItem(TabLangCur(92), 98, report)
        MetChDansItem(TabLangCur(92), 103, report)
        MetChDansItem(TabLangCur(91), 27, report)
        MetChDansItem(TabLangCur(91), 95, report)
        MetChDansItem(TabLangCur(52), 183, report)
        MetChDansItem(TabLangCur(94), 156, report)
        MetChDansItem("", 158, report)
        MetChDansItem("", 159, report)
        MetChDansItem("", 160, report)
        MetChDansItem("", 161, report)
        MetChDansItem(TabLangCur(99), 162, report)
    End Sub
    ''' <summary>
    ''' Shows a report with each text label replaced by its ReportObjects position. It uses Show
    ''' rather than ShowDialog, so the call returns at once and the form and report stay alive until
    ''' the user closes the form. The numbers seen there are the ones the tables and header routines
    ''' use.
    ''' </summary>
    Sub AfficheNoItems(ByVal report As Object)
        Dim form As New Form2

        MetIdItemsDansDeReport(report)

        form.CrystalReportViewer1.ReportSource = report
        form.Show()
    End Sub

    ''' <summary>
    ''' First 10 characters of ch. A shorter text comes back whole.
    ''' </summary>
    Private Function FormatText10(ByVal ch As String) As String
        Return CStr(Mid(ch, 1, 10))
    End Function

    ''' <summary>
    ''' A slot counts as empty when it holds only spaces or the dash line written for missing
    ''' competitors, so a slot already marked by an earlier fill is treated like a blank one.
    ''' </summary>
    Private Function boolLigneVide(ByVal lg As String) As Boolean
        If lg = "- - - - - - - - - - - - - - - - -" Or Trim(lg) = "" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Writes one bout's two names into labels n1 and n2. When exactly one name is present, it also
    ''' writes that name into the next-round label nav. Unlike GetReportObject, it puts nothing into
    ''' a score label and passes the advanced name on whole, leaving any cut to MetChDansItem.
    ''' </summary>
    Public Sub Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ByVal L1 As String, ByVal L2 As String, ByVal Rep As Object, ByVal n1 As Integer, ByVal n2 As Integer, ByVal nav As Integer)
        Dim P As Boolean

        P = True
        ' The first Case whose expression equals P (True) runs, so the both-empty test has to stay
        ' first. Otherwise an empty pair would match the L1 case and copy the blank L2 into nav.
        Select Case P
            Case boolLigneVide(L1) And boolLigneVide(L2)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n1, Rep)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n2, Rep)
            Case boolLigneVide(L1)
                MetChDansItem(L2, n2, Rep)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n1, Rep)
                MetChDansItem(L2, nav, Rep)
            Case boolLigneVide(L2)
                MetChDansItem(L1, n1, Rep)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n2, Rep)
                MetChDansItem(L1, nav, Rep)
            ' Both names present: nav keeps whatever the blanking step left in it.
            Case Else
                MetChDansItem(L1, n1, Rep)
                MetChDansItem(L2, n2, Rep)
        End Select
    End Sub

    ''' <summary>
    ''' Prints one category sheet directly to the printer. CodeTab selects the layout, and CHP holds
    ''' the names starting at index 74 (Dep). The header data is stored in the shared NomCat, Title,
    ''' gPthFichCat and gTab(4) before the header routine reads it. CHP must hold at least 74 plus
    ''' the layout's slot count, or Array.Copy throws ArgumentException.
    ''' </summary>
    Public Sub PrintCat(ByVal CHP() As String, ByVal CodeTab As String, ByVal P_NomCat As String, ByVal P_Title As String, ByVal P_Date_gtab4 As String)
        Dim CHPCat64(), CHPcat32(), CHPcat16(), CHPCat8() As String, i2Suiv, Dep As Integer
        Dim report As Object

        ' NomCat and gPthFichCat receive the same value, so a non-blank P_NomCat is printed as the
        ' category caption exactly as passed, path or extension included.
        gPthFichCat = P_NomCat
        NomCat = P_NomCat
        Title = P_Title
        ' This writes into the shared gTab, so the date stays changed for anything that reads
        ' gTab(4) afterwards, including AffichetReport.
        gTab(4) = P_Date_gtab4
        Dep = 74

        ' Codes 128, 646, 326, 166 and 86 only show a message and return before any report is
        ' created. No code selects Report64DR, Report32DR, Report16DR or Report8DR. A code not
        ' listed here leaves report unset, so CodeTab must be one of these cases.
        Select Case CodeTab
            Case "128"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "646"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "641"
                ReDim CHPCat64(63)
                ' Copies the 64 names CHP(74) to CHP(137) into a zero-based array aligned with
                ' EntréesTab64RI.
                Array.Copy(CHP, Dep, CHPCat64, 0, 64)
                report = New Report64RI
                EffaceDonnéesDsReport(report)
                TextesTradReport64RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                ' Each pass handles one bout: names 2k and 2k+1 go to EntréesTab64RI(2k) and
                ' (2k+1), and i2Suiv \ 2 picks the winner label. For i2Suiv = 6, bout 3 uses
                ' WinSuivTab64RI(3), which is label 103.
                For i2Suiv = 0 To UBound(EntréesTab64RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPCat64(i2Suiv), CHPCat64(i2Suiv + 1), report, EntréesTab64RI(i2Suiv), EntréesTab64RI(i2Suiv + 1), WinSuivTab64RI(i2Suiv \ 2))
                Next
            Case "643"
                ReDim CHPCat64(63)
                Array.Copy(CHP, Dep, CHPCat64, 0, 64)
                report = New Report64DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport64DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab64DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPCat64(i2Suiv), CHPCat64(i2Suiv + 1), report, EntréesTab64DRF(i2Suiv), EntréesTab64DRF(i2Suiv + 1), WinSuivTab64DRF(i2Suiv \ 2))
                Next
            Case "644"
                ReDim CHPCat64(63)
                Array.Copy(CHP, Dep, CHPCat64, 0, 64)
                report = New Report64SRF
                EffaceDonnéesDsReport(report)
                TextesTradReport64SRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab64SRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPCat64(i2Suiv), CHPCat64(i2Suiv + 1), report, EntréesTab64SRF(i2Suiv), EntréesTab64SRF(i2Suiv + 1), WinSuivTab64SRF(i2Suiv \ 2))
                Next
            Case "326"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "321"
                ReDim CHPcat32(31)
                ' The 32-slot codes copy the names CHP(74) to CHP(105).
                Array.Copy(CHP, Dep, CHPcat32, 0, 32)
                report = New Report32RI
                EffaceDonnéesDsReport(report)
                TextesTradReport32RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab32RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPcat32(i2Suiv), CHPcat32(i2Suiv + 1), report, EntréesTab32RI(i2Suiv), EntréesTab32RI(i2Suiv + 1), WinSuivTab32RI(i2Suiv \ 2))
                Next
            Case "325"
                ReDim CHPcat32(31)
                Array.Copy(CHP, Dep, CHPcat32, 0, 32)
                report = New Report32DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport32DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab32DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPcat32(i2Suiv), CHPcat32(i2Suiv + 1), report, EntréesTab32DRF(i2Suiv), EntréesTab32DRF(i2Suiv + 1), WinSuivTab32DRF(i2Suiv \ 2))
                Next
            Case "324"
                ReDim CHPcat32(31)
                Array.Copy(CHP, Dep, CHPcat32, 0, 32)
                report = New Report32SR
                EffaceDonnéesDsReport(report)
                TextesTradReport32SR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab32SR) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPcat32(i2Suiv), CHPcat32(i2Suiv + 1), report, EntréesTab32SR(i2Suiv), EntréesTab32SR(i2Suiv + 1), WinSuivTab32SR(i2Suiv \ 2))
                Next
            Case "166"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "161"
                ReDim CHPcat16(15)
                ' The 16-slot codes copy the names CHP(74) to CHP(89).
                Array.Copy(CHP, Dep, CHPcat16, 0, 16)
                report = New Report16RI
                EffaceDonnéesDsReport(report)
                TextesTradReport16RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab16RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPcat16(i2Suiv), CHPcat16(i2Suiv + 1), report, EntréesTab16RI(i2Suiv), EntréesTab16RI(i2Suiv + 1), WinSuivTab16RI(i2Suiv \ 2))
                Next
                i2Suiv = i2Suiv
            Case "165"
                ReDim CHPcat16(15)
                Array.Copy(CHP, Dep, CHPcat16, 0, 16)
                report = New Report16DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport16DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab16DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPcat16(i2Suiv), CHPcat16(i2Suiv + 1), report, EntréesTab16DRF(i2Suiv), EntréesTab16DRF(i2Suiv + 1), WinSuivTab16DRF(i2Suiv \ 2))
                Next
            Case "164"
                ReDim CHPcat16(15)
                Array.Copy(CHP, Dep, CHPcat16, 0, 16)
                report = New Report16SR
                EffaceDonnéesDsReport(report)
                TextesTradReport16SR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab16SR) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPcat16(i2Suiv), CHPcat16(i2Suiv + 1), report, EntréesTab16SR(i2Suiv), EntréesTab16SR(i2Suiv + 1), WinSuivTab16SR(i2Suiv \ 2))
                Next
            Case "86"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "81"
                ReDim CHPCat8(7)
                ' The 8-slot codes copy the names CHP(74) to CHP(81).
                Array.Copy(CHP, Dep, CHPCat8, 0, 8)
                report = New Report8RI
                EffaceDonnéesDsReport(report)
                TextesTradReport8RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab8RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPCat8(i2Suiv), CHPCat8(i2Suiv + 1), report, EntréesTab8RI(i2Suiv), EntréesTab8RI(i2Suiv + 1), WinSuivTab8RI(i2Suiv \ 2))
                Next
            Case "84"
                ReDim CHPCat8(7)
                Array.Copy(CHP, Dep, CHPCat8, 0, 8)
                report = New Report8DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport8DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                For i2Suiv = 0 To UBound(EntréesTab8DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(CHPCat8(i2Suiv), CHPCat8(i2Suiv + 1), report, EntréesTab8DRF(i2Suiv), EntréesTab8DRF(i2Suiv + 1), WinSuivTab8DRF(i2Suiv \ 2))
                Next
            Case "61"
                Dim CHPCat6(5) As String
                Array.Copy(CHP, Dep, CHPCat6, 0, 6)
                report = New Report6
                EffaceDonnéesDsReport(report)
                TextesTradReportTab6(report)
                ' The header routine has already written gTab(74) onward into these labels.
                ' Writing the CHP names afterwards replaces them, so the printed sheet shows CHP
                ' and not gTab.
                MetChDansItem(CHPCat6(0), 102, report)
                MetChDansItem(CHPCat6(1), 103, report)
                MetChDansItem(CHPCat6(2), 104, report)
                MetChDansItem(CHPCat6(3), 105, report)
                MetChDansItem(CHPCat6(4), 106, report)
                MetChDansItem(CHPCat6(5), 107, report)
            Case "62"
                Dim CHPCat6(5) As String
                Array.Copy(CHP, Dep, CHPCat6, 0, 6)
                report = New Report2x3
                EffaceDonnéesDsReport(report)
                TextesTradReportTab2x3(report)
                ' Code 62 prints the two-group sheet. Names 0 to 2 go to 108, 115 and 116, and
                ' names 3 to 5 go to 45, 46 and 47, the same labels that TextesTradReportTab2x3
                ' fills from gTab.
                MetChDansItem(CHPCat6(0), 108, report)
                MetChDansItem(CHPCat6(1), 115, report)
                MetChDansItem(CHPCat6(2), 116, report)
                MetChDansItem(CHPCat6(3), 045, report)
                MetChDansItem(CHPCat6(4), 046, report)
                MetChDansItem(CHPCat6(5), 047, report)
            Case "50"
                Dim CHPCat5(4) As String
                Array.Copy(CHP, Dep, CHPCat5, 0, 5)
                report = New Report5
                EffaceDonnéesDsReport(report)
                TextesTradReportTab5(report)
                MetChDansItem(CHPCat5(0), 068, report)
                MetChDansItem(CHPCat5(1), 069, report)
                MetChDansItem(CHPCat5(2), 070, report)
                MetChDansItem(CHPCat5(3), 071, report)
                MetChDansItem(CHPCat5(4), 072, report)
            Case "40"
                Dim CHPCat4(3) As String
                Array.Copy(CHP, Dep, CHPCat4, 0, 4)
                report = New Report4
                EffaceDonnéesDsReport(report)
                TextesTradReportTab4(report)
                MetChDansItem(CHPCat4(0), 081, report)
                MetChDansItem(CHPCat4(1), 082, report)
                MetChDansItem(CHPCat4(2), 083, report)
                MetChDansItem(CHPCat4(3), 084, report)
            Case "30"
                Dim CHPCat3(2) As String
                Array.Copy(CHP, Dep, CHPCat3, 0, 3)
                report = New Report3
                EffaceDonnéesDsReport(report)
                TextesTradReportTab3(report)
                MetChDansItem(CHPCat3(0), 045, report)
                MetChDansItem(CHPCat3(1), 046, report)
                MetChDansItem(CHPCat3(2), 047, report)
            Case "20"
                Dim CHPCat2(1) As String
                Array.Copy(CHP, Dep, CHPCat2, 0, 2)
                report = New Report2
                EffaceDonnéesDsReport(report)
                TextesTradReportTab2(report)
                MetChDansItem(CHPCat2(0), 004, report)
                MetChDansItem(CHPCat2(1), 007, report)
        End Select

        ' One copy, uncollated, and start and end page 0, which Crystal reads as all pages. It
        ' prints without a dialog, and the report is disposed right after.
        report.PrintToPrinter(1, False, 0, 0) 'Imprime catégories
        report.Dispose()
    End Sub

End Module
