''' <summary>
''' Builds the Crystal Reports sheets for a competition catalogue, fills them with entry names and
''' translated labels, and either shows them on screen or sends them to a printer or a PDF file. On
''' screen, Affiche picks a layout code from nConcurrents and the TypTabR flags and hands it to
''' AffichetReport. AffichetReport creates the matching report class, clears it with
''' EffaceDonnéesDsReport, writes headings with a TextesTradReport routine, and for bracket layouts
''' places the names held in gTab from index 74 with GetReportObject before opening Form2. PrintCat
''' follows the same clear, label, fill order from a string array it is given, then prints or
''' exports according to ModSorties. Every write goes through MetChDansItem, which addresses a text
''' object by its position in ReportObjects, so every integer table and literal here is tied to the
''' object order of one report design, and the module-level state gTab, NomCat, nConcurrents and
''' Moduletestparam.Title must be set before any routine runs.
''' </summary>
Module ModReports
    Public CrystReport As Object 'Rapport Crystal
    ''' <summary>
    ''' AffichetReport declares a local variable with this same name, which hides this field inside
    ''' that method, so the field is not what that method fills or disposes.
    ''' </summary>
    Public report As Object 'Rapport
    ''' <summary>
    ''' These are the sheet codes that Affiche passes as a Byte and that AffichetReport and
    ''' GetReportObject match. Each sheet has its own code; Tab64DRF carries 3.
    ''' </summary>
    Public Enum TypeTab 'code des tableaux de feuilles de rapports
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
        ''' <summary>
        ''' Codes 15 to 20 have no Entrées, WinSuiv or NoScore tables; AffichetReport handles them
        ''' without GetReportObject, and their TextesTrad routines write gTab entries into fixed
        ''' zones themselves.
        ''' </summary>
        Tab2x3 = 15
        Tab6 = 16
        Tab5 = 17
        Tab4 = 18
        Tab3 = 19
        Tab2 = 20
    End Enum
    'TABLEAUX DES NUMEROS DES ZONES "VAINQUEURS SUIVANTS" ET "Noscores"
    Public WinSuivTab64RI() As Integer = {176, 177, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, _
                                          119, 120, 121, 122, 123, 124, 125, 126, 127, 128, 129, 130, 131}
    Public NoScoreTab64RI() As Integer = {178, 179, 180, 181, 182, 183, 184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195, 196, _
                                          197, 198, 199, 200, 201, 202, 203, 204, 205, 206, 207, 208, 209}
    ''' <summary>
    ''' Each Entrées table holds one report object index per entry slot (64 here), while the
    ''' matching WinSuiv and NoScore tables hold one index per pair of slots, half as many (32
    ''' here). GetReportObject and PrintCat read WinSuiv and NoScore at the entry index divided by
    ''' two, so those tables must keep at least half the length of their Entrées table.
    ''' </summary>
    Public EntréesTab64RI() As Integer = {38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, _
                                          62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, _
                                          86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 100, 101}
    Public WinSuivTab64DRF() As Integer = {240, 241, 166, 167, 168, 169, 170, 171, 172, 173, 174, 175, 176, 177, 178, 179, 180, 181, 182, _
                                           183, 184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195}
    Public NoScoreTab64DRF() As Integer = {242, 243, 244, 245, 246, 247, 248, 249, 250, 251, 252, 253, 254, 255, 256, 257, 258, 259, 260, _
                                           261, 262, 263, 264, 265, 266, 267, 268, 269, 270, 271, 272, 273}
    Public EntréesTab64DRF() As Integer = {102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, _
                                           121, 122, 123, 124, 125, 126, 127, 128, 129, 130, 131, 132, 133, 134, 135, 136, 137, 138, 139, _
                                           140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156, 157, 158, _
                                           159, 160, 161, 162, 163, 164, 165}
    Public WinSuivTab64SRF() As Integer = {199, 200, 125, 126, 127, 128, 129, 130, 131, 132, 133, 134, 135, 136, 137, 138, 139, 140, 141, _
                                           142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154}
    Public NoScoreTab64SRF() As Integer = {201, 202, 203, 204, 205, 206, 207, 208, 209, 210, 211, 212, 213, 214, 215, 216, 217, 218, 219, _
                                           220, 221, 222, 223, 224, 225, 226, 227, 228, 229, 230, 231, 232}
    Public EntréesTab64SRF() As Integer = {61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, _
                                           85, 86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 100, 101, 102, 103, 104, 105, 106, _
                                           107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122, 123, 124}
    Public WinSuivTab64DR() As Integer = {64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, _
                                          88, 89, 90, 91, 92, 93, 94, 95}
    Public NoScoreTab64DR() As Integer = {127, 128, 129, 130, 131, 132, 133, 134, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 145, _
                                          146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156, 157, 158}
    Public EntréesTab64DR() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, _
                                          27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, _
                                          51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63}

    ''' <summary>
    ''' The values are positions in the report's object collection, not a sequence of their own, so
    ''' 0 and 1 followed by a falling run simply follow how the objects of this design are ordered;
    ''' editing the report design can shift them.
    ''' </summary>
    Public WinSuivTab32DR() As Integer = {0, 1, 27, 26, 25, 24, 23, 22, 21, 20, 19, 18, 17, 16, 15, 14}
    Public NoScoreTab32DR() As Integer = {189, 282, 190, 191, 192, 193, 194, 195, 196, 197, 198, 199, 200, 201, 202, 203}
    Public EntréesTab32DR() As Integer = {29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, _
                                          53, 54, 55, 56, 57, 58, 59, 60}

    Public WinSuivTab32DRF() As Integer = {183, 184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195, 196, 197, 198}
    Public NoScoreTab32DRF() As Integer = {271, 272, 273, 274, 275, 276, 277, 278, 279, 280, 281, 282, 283, 284, 285, 286}
    Public EntréesTab32DRF() As Integer = {227, 228, 153, 154, 155, 156, 157, 158, 159, 160, 161, 162, 163, 164, 165, 166, 167, 168, 169, _
                                           170, 171, 172, 173, 174, 175, 176, 177, 178, 179, 180, 181, 182}

    Public WinSuivTab32SR() As Integer = {1, 0, 27, 26, 25, 24, 23, 22, 21, 20, 19, 18, 17, 16, 15, 14}
    Public NoScoreTab32SR() As Integer = {153, 222, 154, 155, 156, 157, 158, 159, 160, 161, 162, 163, 164, 165, 166, 167}
    Public EntréesTab32SR() As Integer = {28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, _
                                          52, 53, 54, 55, 56, 57, 58, 59}

    ''' <summary>
    ''' Pair 7 in this layout uses objects 405 and 406, and NoScore pair 8 uses 404, away from the
    ''' runs the other pairs use, so these positions cannot be produced by a formula and must be
    ''' read from the report itself (MetIdItemsDansDeReport shows them).
    ''' </summary>
    Public WinSuivTab32RI() As Integer = {0, 1, 26, 25, 24, 23, 22, 405, 20, 21, 19, 18, 17, 16, 15, 14}
    Public NoScoreTab32RI() As Integer = {170, 240, 171, 172, 173, 174, 175, 406, 404, 176, 177, 178, 179, 180, 181, 182}
    Public EntréesTab32RI() As Integer = {27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, _
                                          51, 52, 53, 54, 55, 56, 57, 58}

    Public WinSuivTab16DRF() As Integer = {102, 103, 104, 105, 106, 107, 108, 109}
    Public NoScoreTab16DRF() As Integer = {130, 131, 132, 133, 134, 135, 136, 137}
    Public EntréesTab16DRF() As Integer = {86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 100, 101}

    Public WinSuivTab16RI() As Integer = {10, 13, 16, 19, 22, 25, 28, 31}
    Public NoScoreTab16RI() As Integer = {6, 72, 73, 74, 75, 76, 77, 78}
    ''' <summary>
    ''' In the 16-entry layouts the first entry uses object 0 and the first NoScore zone uses object
    ''' 6, and the other entries sit two by two between the WinSuiv positions (10, 13, 16 and so
    ''' on), so the three tables interleave within one index range.
    ''' </summary>
    Public EntréesTab16RI() As Integer = {0, 11, 12, 14, 15, 17, 18, 20, 21, 23, 24, 26, 27, 29, 30, 32}

    Public WinSuivTab16DR() As Integer = {10, 13, 16, 19, 22, 25, 28, 31}
    Public NoScoreTab16DR() As Integer = {6, 64, 65, 66, 67, 68, 69, 70}
    Public EntréesTab16DR() As Integer = {0, 11, 12, 14, 15, 17, 18, 20, 21, 23, 24, 26, 27, 29, 30, 32}

    Public WinSuivTab16SR() As Integer = {9, 12, 15, 18, 21, 24, 27, 30}
    Public NoScoreTab16SR() As Integer = {6, 55, 56, 57, 58, 59, 60, 61}
    Public EntréesTab16SR() As Integer = {0, 10, 11, 13, 14, 16, 17, 19, 20, 22, 23, 25, 26, 28, 29, 31}

    Public WinSuivTab8DRF() As Integer = {39, 40, 41, 42}
    Public NoScoreTab8DRF() As Integer = {52, 53, 54, 55}
    Public EntréesTab8DRF() As Integer = {31, 32, 33, 34, 35, 36, 37, 38}

    Public WinSuivTab8RI() As Integer = {12, 13, 14, 15}
    Public NoScoreTab8RI() As Integer = {54, 55, 56, 57}
    Public EntréesTab8RI() As Integer = {4, 5, 6, 7, 8, 9, 10, 11}

    Public WinSuivTab8DR() As Integer = {12, 13, 14, 15}
    Public NoScoreTab8DR() As Integer = {48, 49, 50, 51}
    Public EntréesTab8DR() As Integer = {4, 5, 6, 7, 8, 9, 10, 11}

    '**Affichage du report grâce à un module de chargement du rapport spécifique.
    Public Sub AffichetReport(ByVal TypTb As Byte)

        ' These three arrays only borrow the module tables for the chosen layout; they stay
        ' unassigned for codes 15 to 20, which never call GetReportObject.
        Dim Entrées() As Integer
        Dim WinSuiv() As Integer
        Dim NoScore() As Integer
        ' Every Case assigns this variable; a TypTb outside 0 to 20 matches no Case, so
        ' ReportSource receives Nothing and the closing Dispose call is made on Nothing.
        Dim report As Object
        Dim frmReport As New Form2
        ' The wait cursor stays set through building and showing the report and is put back to
        ' default only after the dialog closes.
        Cursor.Current = Cursors.WaitCursor

        ' Each branch keeps the same order: create the report, clear it, write headings, then
        ' place entries. Clearing must come first because EffaceDonnéesDsReport blanks every black
        ' text object, which would wipe headings or names written before it.
        Select Case TypTb 'changement du type de tableau vers la gestion du type de rapport

            Case TypeTab.Tab64RI
                report = New Report64RI
                EffaceDonnéesDsReport(report)
                ' The six strings become pl1 to pl6 and are written into six fixed zones of each
                ' layout; "3-" and "5-" are each passed twice, so two zones show the same text.
                TextesTradReport64RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab64RI
                NoScore = NoScoreTab64RI
                Entrées = EntréesTab64RI
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab64SRF
                report = New Report64SRF
                EffaceDonnéesDsReport(report)
                TextesTradReport64SRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab64SRF
                NoScore = NoScoreTab64SRF
                Entrées = EntréesTab64SRF
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab64DRF
                report = New Report64DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport64DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab64DRF
                NoScore = NoScoreTab64DRF
                Entrées = EntréesTab64DRF
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab64DR
                report = New Report64DR
                EffaceDonnéesDsReport(report)
                TextesTradReport64DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab64DR
                NoScore = NoScoreTab64DR
                Entrées = EntréesTab64DR
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab32DR
                report = New Report32DR
                EffaceDonnéesDsReport(report)
                TextesTradReport32DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab32DR
                NoScore = NoScoreTab32DR
                Entrées = EntréesTab32DR
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab32DRF
                report = New Report32DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport32DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab32DRF
                NoScore = NoScoreTab32DRF
                Entrées = EntréesTab32DRF
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab32SR
                report = New Report32SR
                EffaceDonnéesDsReport(report)
                TextesTradReport32SR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab32SR
                NoScore = NoScoreTab32SR
                Entrées = EntréesTab32SR
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab32RI
                report = New Report32RI
                EffaceDonnéesDsReport(report)
                TextesTradReport32RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab32RI
                NoScore = NoScoreTab32RI
                Entrées = EntréesTab32RI
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab16DRF
                report = New Report16DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport16DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab16DRF
                NoScore = NoScoreTab16DRF
                Entrées = EntréesTab16DRF
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)


            Case TypeTab.Tab16RI
                report = New Report16RI
                EffaceDonnéesDsReport(report)
                TextesTradReport16RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab16RI
                NoScore = NoScoreTab16RI
                Entrées = EntréesTab16RI
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab16DR
                report = New Report16DR
                EffaceDonnéesDsReport(report)
                TextesTradReport16DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab16DR
                NoScore = NoScoreTab16DR
                Entrées = EntréesTab16DR
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab16SR

                report = New Report16SR
                EffaceDonnéesDsReport(report)
                TextesTradReport16SR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab16SR
                NoScore = NoScoreTab16SR
                Entrées = EntréesTab16SR
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab8DRF
                report = New Report8DRF
                EffaceDonnéesDsReport(report)
                TextesTradReport8DRF(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab8DRF
                NoScore = NoScoreTab8DRF
                Entrées = EntréesTab8DRF
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab8RI

                report = New Report8RI
                EffaceDonnéesDsReport(report)
                TextesTradReport8RI(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab8RI
                NoScore = NoScoreTab8RI
                Entrées = EntréesTab8RI
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            Case TypeTab.Tab8DR
                report = New Report8DR
                EffaceDonnéesDsReport(report)
                TextesTradReport8DR(report, "1-", "2-", "3-", "3-", "5-", "5-")
                WinSuiv = WinSuivTab8DR
                NoScore = NoScoreTab8DR
                Entrées = EntréesTab8DR
                GetReportObject(report, TypTb, Entrées, WinSuiv, NoScore)

            ' These small layouts write gTab(74) onward inside their TextesTrad routine, one name
            ' per fixed zone, with no pairing, dashes or winner zones.
            Case TypeTab.Tab6
                report = New Report6
                EffaceDonnéesDsReport(report)
                TextesTradReportTab6(report)
            Case TypeTab.Tab5
                report = New Report5
                EffaceDonnéesDsReport(report)
                TextesTradReportTab5(report)

            Case TypeTab.Tab4
                report = New Report4
                EffaceDonnéesDsReport(report)
                TextesTradReportTab4(report)

            Case TypeTab.Tab3
                report = New Report3
                EffaceDonnéesDsReport(report)
                TextesTradReportTab3(report)

            Case TypeTab.Tab2
                report = New Report2
                EffaceDonnéesDsReport(report)
                TextesTradReportTab2(report)

            Case TypeTab.Tab2x3
                report = New Report2x3
                EffaceDonnéesDsReport(report)
                TextesTradReportTab2x3(report)

        End Select
        ' ShowDialog blocks until the user closes the form, so the form and the report are
        ' disposed only after viewing ends.
        frmReport.CrystalReportViewer1.ReportSource = report 'Chargement de la vue du rapport
        frmReport.ShowDialog() 'Affichage 
        frmReport.Dispose()
        Cursor.Current = Cursors.Default
        ' The report is disposed after the form that displayed it, so the viewer no longer holds
        ' it when it is released.
        report.Dispose()
    End Sub

    ''' <summary>
    ''' Places the entry names from gTab into a bracket report, two at a time: for even i, gTab(74 +
    ''' i) and gTab(75 + i) form one pair, written into Entrées(i) and Entrées(i + 1). When one name
    ''' of a pair is blank, that slot gets a dash line, the other name is copied into the pair's
    ''' WinSuiv zone and the pair's NoScore zone gets a run of x. For example, i = 4 reads gTab(78)
    ''' and gTab(79) and uses pair 2. Typtb only decides ChCas; the three arrays must already match
    ''' the report.
    ''' </summary>
    Public Sub GetReportObject(ByRef report As Object, ByVal Typtb As Byte, _
                               ByVal Entrées() As Integer, ByVal WinSuiv() As Integer, ByVal NoScore() As Integer)

        Dim ChCas As Boolean

        Select Case Typtb 'Déterminer si la feuille affichée est sur une ou deux lignes par saisie

            ' ChCas is True for layouts whose winner zone gets the full name after the
            ' 10-character copy. Tab64DR, Tab32DR, Tab32SR and Tab32RI keep only the 10-character copy.
            Case TypeTab.Tab64RI, TypeTab.Tab64DRF, TypeTab.Tab64SRF, TypeTab.Tab32DRF, TypeTab.Tab16DRF, TypeTab.Tab16RI, TypeTab.Tab16DR, TypeTab.Tab16SR, _
                 TypeTab.Tab8DRF, TypeTab.Tab8DR
                ChCas = True

            Case Else
                ChCas = False

        End Select

        Dim i As Integer

        ' Every Entrées table has an even count, so its upper bound is odd (63, 31, 15 or 7) and i
        ' + 1 stays in range; gTab must reach index 74 plus that upper bound, for example
        ' gTab(137) for 64 entries.
        For i = 0 To UBound(Entrées) Step 2

            'Désigner les items des entrées dansle rapport et insérer les données entrées depuis le logiciel

            MetChDansItem(gTab(74 + i), Entrées(i), report) 'ligne 1
            ' The test runs on the trimmed value, so a name made only of spaces counts as blank,
            ' as the empty string does.
            If Trim(gTab(74 + i)) = "" Then
                'Dans la bonne configuration, ajouter une ligne
                MetChDansItem("- - - - - - - - - - - - - - - - -", Entrées(i), report) 'premiere ligne
                ' Mid keeps the first 10 characters of the other name of the pair; for i = 4 the
                ' pair index is Int(4 / 2) = 2, so this writes into WinSuiv(2).
                MetChDansItem(Mid(Trim(gTab(74 + i + 1)), 1, 10), WinSuiv(Int(i / 2)), report) 'Vainqueur en numéro sur la deuxieme ligne
                ' With ChCas true this second write replaces the 10-character copy in the same
                ' zone with the full trimmed name, but MetChDansItem can still cut it back to 10
                ' characters for narrow zones of the four layouts it checks.
                If ChCas Then MetChDansItem(Trim(gTab(74 + i + 1)), WinSuiv(Int(i / 2)), report) 'Vainqueur en texte sur la deuxieme ligne
                ' When both names of a pair are blank this line and the one in the second block
                ' both run; the second block writes last, so its 10 x characters and its empty
                ' winner text are what remain.
                MetChDansItem("xxxxxxx", NoScore(Int(i / 2)), report) 'No de score sur la deuxieme ligne
            End If
            ' The second name is written even when blank, then the block below replaces it with
            ' the dash line.
            MetChDansItem(gTab(74 + i + 1), Entrées(i + 1), report) '2eme ligne
            If Trim(gTab(74 + i + 1)) = "" Then
                MetChDansItem("- - - - - - - - - - - - - - - - -", Entrées(i + 1), report) 'premiere ligne
                ' Because i is even, Int((i + 1) / 2) equals Int(i / 2): for i = 4, Int(2.5) = 2,
                ' so both blocks write the same pair's WinSuiv and NoScore zones.
                MetChDansItem(Mid(Trim(gTab(74 + i)), 1, 10), WinSuiv(Int((i + 1) / 2)), report) 'Vainqueur en numéro sur la première ligne
                If ChCas Then MetChDansItem(Trim(gTab(74 + i)), WinSuiv(Int((i + 1) / 2)), report) 'Vainqueur en texte sur la premiere ligne
                MetChDansItem("xxxxxxxxxx", NoScore(Int((i + 1) / 2)), report) 'No de score sur la premiere ligne
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes Ch into the report object at position Nb; objects that are not TextObject are skipped
    ''' without any message, so a wrong index into a picture or line leaves the report unchanged.
    ''' </summary>
    Public Sub MetChDansItem(ByVal Ch As String, ByVal Nb As Integer, ByVal Report As Object)
        Dim x As CrystalDecisions.CrystalReports.Engine.TextObject
        If TypeOf (Report.ReportDefinition.ReportObjects.Item(Nb)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
            x = Report.ReportDefinition.ReportObjects.Item(Nb)
            x = Report.ReportDefinition.ReportObjects.Item(Nb)
            ' strReportEncours is declared outside this module and read here; only when it names
            ' one of these four layouts and the zone is narrower than 1000 is the text cut to its
            ' first 10 characters, so the same call can write a full name or a cut one depending
            ' on that value.
            Select Case strReportEncours
                Case "Report32RI", "Report32SR", "Report32DR", "Report64DR"
                    If x.Width < 1000 Then Ch = FormatText10(Ch)
            End Select
            x.Text = Ch
        End If
    End Sub

    ''' <summary>
    ''' Replaces the text of every text object with its own position in ReportObjects, so viewing
    ''' the result shows which index each zone has; the numbers in this module's tables and
    ''' TextesTrad routines are such positions. It overwrites the report's content, so it is meant
    ''' for a report opened only to read those numbers.
    ''' </summary>
    Public Sub MetIdItemsDansDeReport(ByRef Report As Object) 'Mettre le no d'ittem dans le rapport 
        Dim Zone As Integer
        For Zone = 0 To Report.ReportDefinition.ReportObjects.Count - 1
            Dim s As CrystalDecisions.CrystalReports.Engine.ReportObject
            Dim Nom As String
            Dim Chp As CrystalDecisions.CrystalReports.Engine.TextObject
            s = Report.ReportDefinition.ReportObjects.Item(Zone)
            If TypeOf (Report.ReportDefinition.ReportObjects.Item(Zone)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
                Nom = s.Name
                Chp = Report.ReportDefinition.ReportObjects.Item(Zone)
                ' Zone is an Integer assigned to a String property, so the position is converted
                ' to its decimal text, for example 175.
                Chp.Text = Zone
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears a freshly created report before it is filled: every text object whose colour is black
    ''' gets an empty text. Objects in other colours keep their design text, which is how headings
    ''' and decorations survive, unless that text starts with TEXT or GAGN in any case.
    ''' </summary>
    Public Sub EffaceDonnéesDsReport(ByRef Report As Object) 'Efface les données dans le rapport 
        Dim Zone As Integer
        Dim Chp As CrystalDecisions.CrystalReports.Engine.TextObject
        For Zone = 0 To Report.ReportDefinition.ReportObjects.Count - 1
            Dim s As CrystalDecisions.CrystalReports.Engine.ReportObject 'Effacer tous les contenu dans le rapport
            s = Report.ReportDefinition.ReportObjects.Item(Zone)
            If TypeOf (Report.ReportDefinition.ReportObjects.Item(Zone)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
                Chp = Report.ReportDefinition.ReportObjects.Item(Zone)
                ' The comparison uses ToArgb, so only a colour with exactly the black ARGB value
                ' counts; a dark grey or a black with another alpha value is left untouched.
                If Chp.Color.ToArgb = System.Drawing.Color.Black.ToArgb Then Chp.Text = ""
                ' UCase makes this check case-insensitive, unlike the prefix checks in
                ' AfficheResults; a black object was already blanked on the line above, so this
                ' mainly reaches non-black zones.
                If UCase(Mid(Chp.Text, 1, 4)) = "TEXT" Or UCase(Mid(Chp.Text, 1, 4)) = "GAGN" Then MetChDansItem("", Zone, Report) 'ajout de gagn
            End If
        Next
    End Sub

    ''' <summary>
    ''' The "g" format gives the current culture's short date plus short time, so the text depends
    ''' on the machine's regional settings.
    ''' </summary>
    Public Function DateF() As String
        DateF = Date.Now.ToString("g")
    End Function
    ''' <summary>
    ''' Inserts spaces into a title so that a word crossing column 21 or column 42 is pushed past
    ''' that column, which suits a zone that wraps at about 21 characters. Titles shorter than 21
    ''' characters, and titles of exactly 21, come back only trimmed.
    ''' </summary>
    Public Function FormateTitle(ByVal ch As String) As String 'Mise en forme du titre dans le rapport
        Dim chaine1 As String
        Dim chaine2 As String
        Dim i As Integer
        Dim j As Integer
        Dim n As Byte
        ch = Trim(ch)
        ' n is a Byte, so a trimmed title longer than 255 characters makes this assignment throw
        ' an overflow instead of being formatted.
        n = Len(ch)
        If n < 21 Then
            FormateTitle = ch
        Else
            ' The first pass runs only if character 21 is not a space, that is, when a word
            ' crosses column 21.
            If n > 21 Then
                If Mid(ch, 21, 1) <> " " Then
                    j = 0
                    ' Counts in j the characters of the crossing word from column 21 back to the
                    ' space before it. Example: 17 letters, a space at 18 and a word at 19 to 26
                    ' give j = 3 and i = 18; adding 3 spaces after position 18 moves the word to
                    ' start at column 22. If no space exists in columns 1 to 21 the loop ends with
                    ' i = 0 and j = 21, so 21 spaces are put in front of the whole title.
                    For i = 21 To 1 Step -1
                        If Mid(ch, i, 1) <> " " Then
                            j = j + 1
                        Else
                            Exit For
                        End If
                    Next i
                    ' chaine1 keeps everything up to and including the space at i, and chaine2
                    ' starts with the crossing word.
                    chaine1 = Mid(ch, 1, i)
                    chaine2 = Mid(ch, i + 1, n - i)
                    ch = chaine1 & Space(j) & chaine2
                End If
            End If
            n = Len(ch)
            ' The length is read again because the first pass may have added spaces; the second
            ' pass handles a word crossing column 42 in the same way.
            If n > 42 Then
                If Mid(ch, 42, 1) <> " " Then
                    j = 2
                    ' j starts at 2, so the word ends up starting at column 45 rather than 43:
                    ' with the space at i, the inserted count is 2 + (42 - i) and the word moves
                    ' from i + 1 to i + 1 + 2 + 42 - i = 45. If no space lies between columns 22
                    ' and 42, the loop ends at i = 21 and 23 spaces are inserted after column 21.
                    For i = 42 To 22 Step -1
                        If Mid(ch, i, 1) <> " " Then
                            j = j + 1
                        Else
                            Exit For
                        End If
                    Next i
                    chaine1 = Mid(ch, 1, i)
                    chaine2 = Mid(ch, i + 1, n - i)
                    ch = chaine1 & Space(j) & chaine2
                End If
            End If
            FormateTitle = ch
        End If
    End Function

    ''' <summary>
    ''' Copies the texts of TbForm into the report zones listed at the same row and column of
    ''' TabReport, for columns 0 to 3 of every row. A zone is written only when its current text is
    ''' empty or starts with one of the design placeholders TEXT, text, 2222, 1111 or 1000, so zones
    ''' that already carry real content keep it. When Spécial is true, certain rows and columns are
    ''' cut to 10 characters depending on the table size.
    ''' </summary>
    Public Sub AfficheResults(ByVal TbForm(,) As String, ByVal TabReport(,) As Integer, ByVal Report As Object, ByVal Spécial As Boolean)
        'Affiche les données dans le report depuis le "TbForm" saisie par le logiciel
        Dim X As CrystalDecisions.CrystalReports.Engine.ReportDocument = Report
        Dim ColReport As Integer
        Dim ch As String
        Dim LigReport As Integer
        ' UBound on a two-dimensional array returns the upper bound of the first dimension, so
        ' ColNb is the last row index (row count minus one), despite its name; it both bounds the
        ' loop and selects which row ranges are cut below.
        Dim ColNb As Integer = UBound(TabReport)
        Dim objText As CrystalDecisions.CrystalReports.Engine.TextObject
        For LigReport = 0 To ColNb
            For ColReport = 0 To 3
                ' Zones that are not text objects are skipped with Continue For; TbForm must have
                ' at least as many rows as TabReport and at least four columns.
                If TypeOf (CType(X.ReportDefinition.ReportObjects(TabReport(LigReport, ColReport)), CrystalDecisions.CrystalReports.Engine.ReportObject)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
                    objText = CType(CType(X.ReportDefinition.ReportObjects(TabReport(LigReport, ColReport)), CrystalDecisions.CrystalReports.Engine.ReportObject), CrystalDecisions.CrystalReports.Engine.TextObject)
                Else
                    Continue For
                End If
                ' The prefix tests below compare case-sensitively, so only "TEXT" and "text" are
                ' treated as placeholders and a zone starting with "Text" is left alone.
                If Spécial Then
                    Select Case ColReport
                        Case 2
                            ' Column 2 rows are cut to 10 characters at 1-based rows 1 to 24 and
                            ' 33 to 36 when ColNb is above 50, otherwise at rows 1 to 28; other
                            ' rows get the full text.
                            If ColNb > 50 Then
                                Select Case LigReport + 1
                                    Case 1 To 24, 33 To 36
                                        If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(FormatText10(TbForm(LigReport, ColReport)), TabReport(LigReport, ColReport), Report)
                                    Case Else
                                        If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(TbForm(LigReport, ColReport), TabReport(LigReport, ColReport), Report)
                                End Select
                            Else
                                Select Case LigReport + 1
                                    Case 1 To 28
                                        If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(FormatText10(TbForm(LigReport, ColReport)), TabReport(LigReport, ColReport), Report)
                                    Case Else
                                        If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(TbForm(LigReport, ColReport), TabReport(LigReport, ColReport), Report)
                                End Select
                            End If
                        Case 0, 1
                            If ColNb > 50 Then
                                ' Subtracting 17 turns the listed offsets into 1-based rows 17 to
                                ' 24, 33 to 36, 45 and 46. Example: LigReport = 20 gives 20 + 1 -
                                ' 17 = 4, which is in the list, so that cell is cut to 10
                                ' characters.
                                Select Case LigReport + 1 - 17
                                    Case 0, 1, 2, 3, 4, 5, 6, 7, 16, 17, 18, 19, 28, 29
                                        If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(FormatText10(TbForm(LigReport, ColReport)), TabReport(LigReport, ColReport), Report)
                                    Case Else
                                        If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(TbForm(LigReport, ColReport), TabReport(LigReport, ColReport), Report)
                                End Select
                            Else
                                ' For tables with more than 41 rows but at most 51, columns 0 and
                                ' 1 are cut at rows 17 to 28, 39 and 40; smaller tables cut rows
                                ' 17 to 30.
                                If ColNb > 40 Then
                                    Select Case LigReport + 1
                                        Case 17 To 28, 39, 40
                                            If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                                Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                                MetChDansItem(FormatText10(TbForm(LigReport, ColReport)), TabReport(LigReport, ColReport), Report)
                                        Case Else
                                            If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                                Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                                MetChDansItem(TbForm(LigReport, ColReport), TabReport(LigReport, ColReport), Report)
                                    End Select
                                Else
                                    Select Case LigReport + 1
                                        Case 17 To 30
                                            If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(FormatText10(TbForm(LigReport, ColReport)), TabReport(LigReport, ColReport), Report)
                                        Case Else
                                            If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                                            MetChDansItem(TbForm(LigReport, ColReport), TabReport(LigReport, ColReport), Report)
                                    End Select
                                End If
                            End If
                        ' Column 3 is never cut here, even when Spécial is true; MetChDansItem can
                        ' still cut it on its own width rule.
                        Case 3
                            If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                            Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                            MetChDansItem(TbForm(LigReport, ColReport), TabReport(LigReport, ColReport), Report)
                    End Select
                Else
                    ch = TbForm(LigReport, ColReport)
                    ' Without Spécial no cell is cut here, so only the width rule inside
                    ' MetChDansItem can shorten the text.
                    If objText.Text = "" Or Mid(objText.Text, 1, 4) = "TEXT" Or Mid(objText.Text, 1, 4) = "2222" _
                    Or Mid(objText.Text, 1, 4) = "1111" Or Mid(objText.Text, 1, 4) = "1000" Or Mid(objText.Text, 1, 4) = "text" Then _
                            MetChDansItem(TbForm(LigReport, ColReport), TabReport(LigReport, ColReport), Report)
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Maps a slot number to a TbForm cell: odd 5 reads TbForm(2, 0) and even 6 reads TbForm(2, 1).
    ''' Num must convert with CInt, otherwise it throws. Case Else is reached only for negative odd
    ''' numbers, for which Mod returns -1.
    ''' </summary>
    Public Function NumToTextForReport32(ByVal Num As String, ByVal TbForm(,) As String) As String
        Dim NosForm As Integer = CInt(Num)
        Select Case NosForm Mod 2
            Case 0
                ' NosForm / 2 is a floating division, exact for even numbers; Num = "0" gives row
                ' -1, which is below the array's lower bound.
                NumToTextForReport32 = TbForm(NosForm / 2 - 1, 1)
            Case 1
                NumToTextForReport32 = TbForm((NosForm - 1) / 2, 0)
            Case Else
                NumToTextForReport32 = TbForm(NosForm - 1, 0)
        End Select
    End Function

    ''' <summary>
    ''' Reverse of NumToTextForReport32: scans rows 0 to 15 and returns slot 2r + 1 for a match in
    ''' column 0 or 2r + 2 for a match in column 1. Example: a match at TbForm(3, 1) returns 8, and
    ''' NumToTextForReport32 with "8" reads TbForm(8 / 2 - 1 = 3, 1) again.
    ''' </summary>
    Public Function TextToNumForReport32(ByVal Entrée As String, ByVal TbForm(,) As String) As String
        Dim ColForm As Integer = 0
        While ColForm <= 15
            ' Column 0 is tested before column 1 and rows in rising order, so with duplicate names
            ' the lowest slot wins; TbForm needs at least 16 rows.
            If TbForm(ColForm, 0) = Entrée Then Return ((ColForm + 1) * 2 - 1)
            If TbForm(ColForm, 1) = Entrée Then Return ((ColForm + 1) * 2)
            ColForm += 1
        End While
        ' 0 is returned, converted to text, when no cell matches; NumToTextForReport32 with that
        ' value would read row -1.
        Return 0
    End Function

    ''' <summary>
    ''' Writes the heading zones of the 64RI layout: catalogue name without its .CHP part, title,
    ''' date converted from gTab(4), translated labels from TabLangCur, the entry count and the six
    ''' placing labels. The other TextesTradReport routines follow this same pattern with their own
    ''' object positions and TabLangCur entries.
    ''' </summary>
    Public Sub TextesTradReport64RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        ' When NomCat is blank the module-wide NomCat is filled from the catalogue path via
        ' SansExt, so later routines see this value too; PrintCat sets NomCat beforehand, so this
        ' fallback is only for the screen path.
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 175, report)
        MetChDansItem(Moduletestparam.Title, 307, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 308, report)
        MetChDansItem(TabLangCur(36), 37, report)
        ' Str puts a leading space before a non-negative number, so 40 entrants gives "nb= 40 - "
        ' followed by the label.
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(62), 243, report)
        MetChDansItem(TabLangCur(52), 35, report)
        MetChDansItem(TabLangCur(56), 34, report)
        MetChDansItem(pl1, 169, report)
        MetChDansItem(pl2, 170, report)
        MetChDansItem(pl3, 171, report)
        MetChDansItem(pl4, 172, report)
        ' TabLangCur(51) is written into two zones, 520 and 521, as every bracket layout here
        ' writes it twice.
        MetChDansItem(TabLangCur(51), 520, report)
        MetChDansItem(TabLangCur(51), 521, report)
        MetChDansItem(pl5, 173, report)
        MetChDansItem(pl6, 174, report)
    End Sub

    ''' <summary>
    ''' Heading zones of the 64DRF layout, the default of Affiche for 33 to 64 entrants; it also
    ''' fills the column and round labels TabLangCur(39) to (60).
    ''' </summary>
    Public Sub TextesTradReport64DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 239, report)
        MetChDansItem(Moduletestparam.Title, 437, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 438, report)
        MetChDansItem(TabLangCur(36), 101, report)
        ' This layout uses label 61 after the count, where 64RI uses 62.
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(61), 357, report)
        MetChDansItem(TabLangCur(52), 91, report)
        MetChDansItem(TabLangCur(56), 78, report)
        MetChDansItem(pl1, 233, report)
        MetChDansItem(pl2, 234, report)
        MetChDansItem(pl3, 235, report)
        MetChDansItem(pl4, 236, report)
        MetChDansItem(TabLangCur(51), 92, report)
        MetChDansItem(TabLangCur(51), 93, report)
        MetChDansItem(pl5, 237, report)
        MetChDansItem(pl6, 238, report)
        MetChDansItem(TabLangCur(45), 98, report)
        MetChDansItem(TabLangCur(46), 99, report)
        MetChDansItem(TabLangCur(47), 96, report)
        MetChDansItem(TabLangCur(48), 97, report)
        MetChDansItem(TabLangCur(39), 83, report)
        MetChDansItem(TabLangCur(40), 84, report)
        MetChDansItem(TabLangCur(41), 85, report)
        MetChDansItem(TabLangCur(42), 86, report)
        MetChDansItem(TabLangCur(57), 79, report)
        MetChDansItem(TabLangCur(58), 80, report)
        MetChDansItem(TabLangCur(59), 81, report)
        MetChDansItem(TabLangCur(60), 82, report)
        MetChDansItem(TabLangCur(49), 94, report)
        MetChDansItem(TabLangCur(50), 95, report)
    End Sub

    ''' <summary>
    ''' Heading zones of the 64DR layout, in which the catalogue name, TabLangCur(36) and the count
    ''' line each appear in two zones (for example 510 and 619).
    ''' </summary>
    Public Sub TextesTradReport64DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        ' Both copies of the name pass through MetChDansItem, so in this layout, listed in its
        ' width rule, a copy in a zone narrower than 1000 is cut to 10 characters.
        MetChDansItem(NomCat_sansCHP(NomCat), 510, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 619, report)
        MetChDansItem(Moduletestparam.Title, 516, report)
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
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(61), 512, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(61), 620, report)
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
    ''' Heading zones of the 64SRF layout, which has fewer label zones than 64DRF: only
    ''' TabLangCur(39) and (40) among the column labels.
    ''' </summary>
    Public Sub TextesTradReport64SRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 198, report)
        MetChDansItem(Moduletestparam.Title, 363, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 364, report)
        MetChDansItem(TabLangCur(36), 60, report)
        ' The count line here uses TabLangCur(32), unlike the other 64 layouts.
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(32), 291, report) 'Nombre de joueurs
        MetChDansItem(TabLangCur(52), 54, report)
        MetChDansItem(TabLangCur(56), 49, report)
        MetChDansItem(pl1, 192, report)
        MetChDansItem(pl2, 193, report)
        MetChDansItem(pl3, 194, report)
        MetChDansItem(pl4, 195, report)
        MetChDansItem(pl5, 196, report)
        MetChDansItem(pl6, 197, report)
        MetChDansItem(TabLangCur(51), 55, report)
        MetChDansItem(TabLangCur(51), 56, report)
        MetChDansItem(TabLangCur(39), 50, report)
        MetChDansItem(TabLangCur(40), 51, report)
    End Sub

    ''' <summary>
    ''' Heading zones of the 32DRF layout; the count line uses TabLangCur(76), as 32DR does.
    ''' </summary>
    Public Sub TextesTradReport32DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 226, report)
        MetChDansItem(Moduletestparam.Title, 385, report)
        MetChDansItem(TabLangCur(36), 152, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 386, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(76), 341, report)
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
    ''' Heading zones of the 32DR layout; the placing labels go to 302 and then 289 to 293, so pl1
    ''' is not next to the others.
    ''' </summary>
    Public Sub TextesTradReport32DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 274, report)
        MetChDansItem(Moduletestparam.Title, 303, report)
        MetChDansItem(TabLangCur(36), 273, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 304, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(76), 296, report)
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
    ''' Heading zones of the 32SR layout, with TabLangCur(79) after the count and only two column
    ''' labels.
    ''' </summary>
    Public Sub TextesTradReport32SR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 220, report)
        MetChDansItem(Moduletestparam.Title, 233, report)
        MetChDansItem(TabLangCur(36), 219, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 234, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(79), 230, report)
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
    ''' Heading zones of the 32RI layout, the default of Affiche for 17 to 32 entrants; unlike the
    ''' others it writes the title and date before the catalogue name, which does not change the
    ''' result since each zone is written once.
    ''' </summary>
    Public Sub TextesTradReport32RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(Moduletestparam.Title, 402, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 403, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 236, report)
        MetChDansItem(TabLangCur(36), 235, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(77), 248, report)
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
    ''' Heading zones of the 16RI layout; zones 1 to 5 hold the same kind of heading as in 16DR and
    ''' 16SR, but the labels further on differ.
    ''' </summary>
    Public Sub TextesTradReport16RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 3, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 4, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(80), 9, report)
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
    ''' Heading zones of the 16DRF layout, the default of Affiche for 9 to 16 entrants, with the
    ''' full set of column and round labels.
    ''' </summary>
    Public Sub TextesTradReport16DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 129, report)
        MetChDansItem(Moduletestparam.Title, 172, report)
        MetChDansItem(TabLangCur(36), 85, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 173, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(81), 148, report)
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
    ''' Heading zones of the 16DR layout; TabLangCur(85) follows the count.
    ''' </summary>
    Public Sub TextesTradReport16DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 3, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 4, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(85), 9, report)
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
    ''' Heading zones of the 16SR layout; the count line goes to zone 8 instead of 9, and this is
    ''' the only routine using TabLangCur(86) and (87).
    ''' </summary>
    Public Sub TextesTradReport16SR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 3, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 4, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(88), 8, report)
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
        ' Zones 120 and 121 receive labels 86 and 87, where other layouts put 45 and 46.
        MetChDansItem(TabLangCur(86), 120, report)
        MetChDansItem(TabLangCur(87), 121, report)
        MetChDansItem(TabLangCur(39), 118, report)
        MetChDansItem(TabLangCur(40), 119, report)
    End Sub

    ''' <summary>
    ''' Heading zones of the 8DRF layout; PrintCat uses this layout for both codes 84 and 85.
    ''' </summary>
    Public Sub TextesTradReport8DRF(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 4, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 6, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(89), 5, report)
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
    ''' Heading zones of the 8RI layout, the default of Affiche for 6 to 8 entrants and the layout
    ''' PrintCat uses for codes 81 and 83.
    ''' </summary>
    Public Sub TextesTradReport8RI(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 1, report)
        MetChDansItem(Moduletestparam.Title, 2, report)
        MetChDansItem(TabLangCur(36), 0, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(34), 40, report)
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
    ''' Heading zones of the 8DR layout, with TabLangCur(90) after the count.
    ''' </summary>
    Public Sub TextesTradReport8DR(ByVal report As Object, ByVal pl1 As String, ByVal pl2 As String, ByVal pl3 As String, ByVal pl4 As String, ByVal pl5 As String, ByVal pl6 As String)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(NomCat_sansCHP(NomCat), 1, report)
        MetChDansItem(Moduletestparam.Title, 2, report)
        MetChDansItem(TabLangCur(36), 0, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem("nb=" & Str(nConcurrents) & " - " & TabLangCur(90), 34, report)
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
    ''' Fills the six-entry layout: the first six names from gTab(74) go into zones 102 to 107, then
    ''' the headings; with no count line, TabLangCur(91) labels the grid. PrintCat later overwrites
    ''' those six zones with its own names.
    ''' </summary>
    Public Sub TextesTradReportTab6(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        'le report ainsi que l'ajout de données
        MetChDansItem(gTab(74), 102, report)
        MetChDansItem(gTab(75), 103, report)
        MetChDansItem(gTab(76), 104, report)
        MetChDansItem(gTab(77), 105, report)
        MetChDansItem(gTab(78), 106, report)
        MetChDansItem(gTab(79), 107, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(91), 101, report)
        MetChDansItem(TabLangCur(52), 196, report)
    End Sub

    ''' <summary>
    ''' Same pattern for five entries, zones 68 to 72 from gTab(74) to gTab(78).
    ''' </summary>
    Public Sub TextesTradReportTab5(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        'remplissage du rapport avec les données dans le logiciel
        MetChDansItem(gTab(74), 68, report)
        MetChDansItem(gTab(75), 69, report)
        MetChDansItem(gTab(76), 70, report)
        MetChDansItem(gTab(77), 71, report)
        MetChDansItem(gTab(78), 72, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(91), 67, report)
        MetChDansItem(TabLangCur(52), 131, report)
    End Sub

    ''' <summary>
    ''' Same pattern for four entries, zones 81 to 84.
    ''' </summary>
    Public Sub TextesTradReportTab4(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 81, report)
        MetChDansItem(gTab(75), 82, report)
        MetChDansItem(gTab(76), 83, report)
        MetChDansItem(gTab(77), 84, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        ' TabLangCur(92) goes into two zones, as in the three-entry and 2x3 layouts.
        MetChDansItem(TabLangCur(92), 134, report)
        MetChDansItem(TabLangCur(92), 135, report)
        MetChDansItem(TabLangCur(91), 49, report)
        MetChDansItem(TabLangCur(52), 133, report)
    End Sub

    ''' <summary>
    ''' Same pattern for three entries, zones 45 to 47.
    ''' </summary>
    Public Sub TextesTradReportTab3(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 45, report)
        MetChDansItem(gTab(75), 46, report)
        MetChDansItem(gTab(76), 47, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(92), 77, report)
        MetChDansItem(TabLangCur(92), 78, report)
        MetChDansItem(TabLangCur(91), 27, report)
        MetChDansItem(TabLangCur(52), 76, report)
    End Sub

    ''' <summary>
    ''' Two entries only, in zones 4 and 7, with no TabLangCur(91) or (92) labels.
    ''' </summary>
    Public Sub TextesTradReportTab2(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 4, report)
        MetChDansItem(gTab(75), 7, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 0, report)
        MetChDansItem(TabLangCur(36), 1, report)
        MetChDansItem(AAAAMMJJHHMMSSVersDateSys(gTab(4)), 3, report)
        MetChDansItem(TabLangCur(52), 12, report)
    End Sub

    ''' <summary>
    ''' Fills the 2x3 layout: names from gTab(74) to gTab(76) go into 108, 115 and 116 and the next
    ''' three into 45 to 47, then the labels.
    ''' </summary>
    Public Sub TextesTradReportTab2x3(ByVal report As Object)
        If Trim(NomCat) = "" Then NomCat = SansExt(IO.Path.GetFileName(gPthFichCat))
        MetChDansItem(gTab(74), 108, report)
        MetChDansItem(gTab(75), 115, report)
        MetChDansItem(gTab(76), 116, report)
        MetChDansItem(gTab(77), 45, report)
        MetChDansItem(gTab(78), 46, report)
        MetChDansItem(gTab(79), 47, report)
        MetChDansItem(NomCat_sansCHP(NomCat), 2, report)
        MetChDansItem(Moduletestparam.Title, 0, report)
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
        ' These four zones are blanked explicitly, since EffaceDonnéesDsReport leaves non-black
        ' text objects untouched unless they start with TEXT or GAGN.
        MetChDansItem("", 158, report)
        MetChDansItem("", 159, report)
        MetChDansItem("", 160, report)
        MetChDansItem("", 161, report)
        MetChDansItem(TabLangCur(99), 162, report)
    End Sub

    ''' <summary>
    ''' Shows a report with every text object replaced by its own position number, to read the
    ''' indices used throughout this module.
    ''' </summary>
    Public Sub AfficheNoItems(ByVal report As Object)
        Dim frmReport As New Form2
        MetIdItemsDansDeReport(report)
        frmReport.CrystalReportViewer1.ReportSource = report 'Chargement de la vue du rapport
        ' Show is not modal, so this returns at once; the form stays open and is not disposed
        ' here, unlike AffichetReport.
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Mid returns the whole string when it is shorter than 10 characters, so short names pass
    ''' unchanged.
    ''' </summary>
    Private Function FormatText10(ByVal ch As String) As String
        FormatText10 = Mid(ch, 1, 10)
    End Function

    ''' <summary>
    ''' Chooses which sheet to show from the number of entrants and the TypTabR flags, then calls
    ''' AffichetReport with a TypeTab code. Counts 1 to 5 and 65 to 128 show nothing, and any count
    ''' outside the listed ranges also falls through.
    ''' </summary>
    Public Sub Affiche()
        'Choix du report selon le nombres de concurents dans le catalogue
        Cursor.Current = Cursors.WaitCursor
        Select Case nConcurrents
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
            Case 6, 7, 8
                Dim RepFirstRow As Boolean = True
                ' Select Case on True runs the first Case whose flag is True, so the order of the
                ' flags decides which sheet wins when several are set.
                Select Case RepFirstRow
                    Case TypTabR61
                        AffichetReport(16)
                    Case TypTabR62
                        AffichetReport(15)
                    Case TypTabR83
                        AffichetReport(13)
                    Case TypTabR84
                        AffichetReport(14)
                    Case TypTabR81
                        AffichetReport(13)
                    Case TypTabR86
                    ' TypTabR86 matches but shows nothing, as TypTabR166, TypTabR326 and
                    ' TypTabR646 do in the other ranges.
                    Case Else
                        ' When no flag is set, the flags are reset, the default is marked, the
                        ' sheet is shown, and its code is stored in gTab(3); that store happens
                        ' only after the modal dialog closes, since AffichetReport blocks until
                        ' then.
                        EraseTypTabDefault()
                        TypTabR81 = True
                        AffichetReport(13)
                        ' The stored codes ("81", "165", "321", "643") are the same strings that
                        ' PrintCat takes as CodeTab.
                        gTab(3) = "81"
                End Select

            ' 9 to 16 entrants: 161 gives Tab16RI (10), 163 Tab16DR (8), 164 Tab16SR (9), 165
            ' Tab16DRF (11), the default.
            Case 9 To 16
                Dim RepFirstRow As Boolean = True
                Select Case RepFirstRow
                    Case TypTabR161
                        AffichetReport(10)
                    Case TypTabR163
                        AffichetReport(8)
                    Case TypTabR164
                        AffichetReport(9)
                    Case TypTabR165
                        AffichetReport(11)
                    Case TypTabR166

                    Case Else
                        EraseTypTabDefault()
                        TypTabR165 = True
                        AffichetReport(11)
                        gTab(3) = "165"
                End Select

            ' 17 to 32 entrants: 321 gives Tab32RI (6), the default, 323 Tab32DR (4), 324 Tab32SR
            ' (5), 325 Tab32DRF (7).
            Case 17 To 32
                Dim RepFirstRow As Boolean = True
                Select Case RepFirstRow
                    Case TypTabR321
                        AffichetReport(6)
                    Case TypTabR323
                        AffichetReport(4)
                    Case TypTabR324
                        AffichetReport(5)
                    Case TypTabR325
                        AffichetReport(7)
                    Case TypTabR326

                    Case Else
                        EraseTypTabDefault()
                        TypTabR321 = True
                        AffichetReport(6)
                        gTab(3) = "321"
                End Select

            ' 33 to 64 entrants: 641 gives Tab64RI (0), 644 Tab64SRF (2), 643 Tab64DRF (3), the
            ' default. No flag here leads to Tab64DR.
            Case 33 To 64
                Dim RepFirstRow As Boolean = True
                Select Case RepFirstRow
                    Case TypTabR641
                        AffichetReport(0)

                    Case TypTabR644
                        AffichetReport(2)

                    Case TypTabR643
                        AffichetReport(3)

                    Case TypTabR646

                    Case Else
                        EraseTypTabDefault()
                        TypTabR643 = True
                        AffichetReport(3)
                        gTab(3) = "643" 'Choisir la premiere feuille de rapport par défaut
                End Select

            ' More than 64 entrants leave without showing anything.
            Case 65 To 128
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' A slot counts as empty when it holds the dash line that marks a blank slot or only spaces;
    ''' Trim of Nothing gives an empty string, so Nothing counts as empty too.
    ''' </summary>
    Private Function boolLigneVide(ByVal lg As String) As Boolean
        If lg = "- - - - - - - - - - - - - - - - -" Or Trim(lg) = "" Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Writes one pair of names into zones n1 and n2 and, when exactly one is present, also into
    ''' the advance zone nav. Unlike GetReportObject it writes no NoScore marks and does not pre-cut
    ''' names to 10 characters.
    ''' </summary>
    Public Sub Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ByVal L1 As String, ByVal L2 As String, ByVal Rep As Object, ByVal n1 As Integer, ByVal n2 As Integer, ByVal nav As Integer)
        ' Select Case True stops at the first true case, so "both empty" must come before the
        ' single checks; both empty writes two dash lines and leaves nav as cleared.
        Select Case True
            Case boolLigneVide(L1) And boolLigneVide(L2)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n1, Rep)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n2, Rep)
            ' Only L1 empty: L2 goes to its own zone and to nav, L1's zone gets the dash line.
            Case boolLigneVide(L1)
                MetChDansItem(L2, n2, Rep)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n1, Rep)
                MetChDansItem(L2, nav, Rep)
            Case boolLigneVide(L2)
                MetChDansItem(L1, n1, Rep)
                MetChDansItem("- - - - - - - - - - - - - - - - -", n2, Rep)
                MetChDansItem(L1, nav, Rep)
            Case Else
                MetChDansItem(L1, n1, Rep)
                MetChDansItem(L2, n2, Rep)
        End Select


    End Sub
    ''' <summary>
    ''' Builds a sheet from the catalogue array CHP for the layout code CodeTab and sends it to the
    ''' printer or to a PDF file, without showing it. The module state read by the TextesTrad
    ''' routines is set from the parameters first, so the headings reflect this catalogue rather
    ''' than whatever was last loaded.
    ''' </summary>
    Public Sub PrintCat(ByVal CHP() As String, ByVal CodeTab As String, ByVal P_NomCat As String, _
                        ByVal P_Title As String, ByVal P_Date_gtab4 As String)
        Dim ch() As String

        ' gPthFichCat and NomCat both receive P_NomCat; since NomCat is then non-empty, the
        ' TextesTrad fallback is skipped and NomCat_sansCHP strips any .CHP part for the heading.
        gPthFichCat = P_NomCat
        NomCat = P_NomCat
        Moduletestparam.Title = P_Title
        gTab(4) = P_Date_gtab4

        ' nConcurrents feeds the "nb=" count line in the headings, so it must be computed before
        ' the TextesTrad call.
        nConcurrents = intNconcurrents(CHP)
        Dim NoPos As Integer
        ' Entry names start at CHP(74), the same offset GetReportObject uses in gTab.
        Dim pos As Integer = 74
        Dim Report As Object

        ' Codes 128, 646, 326, 166 and 86 show a message and return before any report is created;
        ' a code with no Case leaves Report as Nothing when the output step runs.
        Select Case CodeTab
            Case "128"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "646"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "641"
                ReDim ch(63)
                ' Array.Copy throws if CHP has fewer than 74 + 64 elements, so the array must
                ' cover every slot of the chosen layout.
                Array.Copy(CHP, pos, ch, 0, 64)
                Report = New Report64RI
                EffaceDonnéesDsReport(Report)
                TextesTradReport64RI(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                ' Entries go in pairs: NoPos 0, 2, 4 and so on, with Fix(NoPos / 2) giving the
                ' pair index, for example NoPos = 6 uses WinSuivTab64RI(3).
                For NoPos = 0 To UBound(EntréesTab64RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab64RI(NoPos), EntréesTab64RI(NoPos + 1), WinSuivTab64RI(Fix(NoPos / 2)))
                Next
            Case "643"
                ReDim ch(63)
                Array.Copy(CHP, pos, ch, 0, 64)
                Report = New Report64DRF
                EffaceDonnéesDsReport(Report)
                TextesTradReport64DRF(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab64DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab64DRF(NoPos), EntréesTab64DRF(NoPos + 1), WinSuivTab64DRF(Fix(NoPos / 2)))
                Next
            Case "644"
                ReDim ch(63)
                Array.Copy(CHP, pos, ch, 0, 64)
                Report = New Report64SRF
                EffaceDonnéesDsReport(Report)
                TextesTradReport64SRF(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab64SRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab64SRF(NoPos), EntréesTab64SRF(NoPos + 1), WinSuivTab64SRF(Fix(NoPos / 2)))
                Next
            Case "326"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "321"
                ReDim ch(31)
                Array.Copy(CHP, pos, ch, 0, 32)
                Report = New Report32RI
                EffaceDonnéesDsReport(Report)
                TextesTradReport32RI(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab32RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab32RI(NoPos), EntréesTab32RI(NoPos + 1), WinSuivTab32RI(Fix(NoPos / 2)))
                Next
            Case "325"
                ReDim ch(31)
                Array.Copy(CHP, pos, ch, 0, 32)
                Report = New Report32DRF
                EffaceDonnéesDsReport(Report)
                TextesTradReport32DRF(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab32DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab32DRF(NoPos), EntréesTab32DRF(NoPos + 1), WinSuivTab32DRF(Fix(NoPos / 2)))
                Next
            Case "324"
                ReDim ch(31)
                Array.Copy(CHP, pos, ch, 0, 32)
                Report = New Report32SR
                EffaceDonnéesDsReport(Report)
                TextesTradReport32SR(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab32SR) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab32SR(NoPos), EntréesTab32SR(NoPos + 1), WinSuivTab32SR(Fix(NoPos / 2)))
                Next
            Case "166"
                MsgBox("Non disponible/Not available")
                Exit Sub
            Case "161"
                ReDim ch(15)
                Array.Copy(CHP, pos, ch, 0, 16)
                Report = New Report16RI
                EffaceDonnéesDsReport(Report)
                TextesTradReport16RI(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab16RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab16RI(NoPos), EntréesTab16RI(NoPos + 1), WinSuivTab16RI(Fix(NoPos / 2)))
                Next
                NoPos = NoPos
            Case "165"
                ReDim ch(15)
                Array.Copy(CHP, pos, ch, 0, 16)
                Report = New Report16DRF
                EffaceDonnéesDsReport(Report)
                TextesTradReport16DRF(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab16DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab16DRF(NoPos), EntréesTab16DRF(NoPos + 1), WinSuivTab16DRF(Fix(NoPos / 2)))
                Next
            Case "164"
                ReDim ch(15)
                Array.Copy(CHP, pos, ch, 0, 16)
                Report = New Report16SR
                EffaceDonnéesDsReport(Report)
                TextesTradReport16SR(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab16SR) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab16SR(NoPos), EntréesTab16SR(NoPos + 1), WinSuivTab16SR(Fix(NoPos / 2)))
                Next
            Case "86"
                MsgBox("Non disponible/Not available")
                Exit Sub
            ' Codes 81 and 83 both use the 8RI layout.
            Case "81", "83"
                ReDim ch(7)
                Array.Copy(CHP, pos, ch, 0, 8)
                Report = New Report8RI
                EffaceDonnéesDsReport(Report)
                TextesTradReport8RI(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab8RI) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab8RI(NoPos), EntréesTab8RI(NoPos + 1), WinSuivTab8RI(Fix(NoPos / 2)))
                Next
            Case "85"
                ReDim ch(7)
                Array.Copy(CHP, pos, ch, 0, 8)
                Report = New Report8DRF
                EffaceDonnéesDsReport(Report)
                TextesTradReport8DRF(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab8DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab8DRF(NoPos), EntréesTab8DRF(NoPos + 1), WinSuivTab8DRF(Fix(NoPos / 2)))
                Next

            ' Code 84 uses the same 8DRF layout and steps as code 85.
            Case "84"
                ReDim ch(7)
                Array.Copy(CHP, pos, ch, 0, 8)
                Report = New Report8DRF
                EffaceDonnéesDsReport(Report)
                TextesTradReport8DRF(Report, "1-", "2-", "3-", "3-", "5-", "5-")
                For NoPos = 0 To UBound(EntréesTab8DRF) Step 2
                    Place_strL1_strL2_Dans_Rep_A_n1_n2_nav(ch(NoPos), ch(NoPos + 1), Report, EntréesTab8DRF(NoPos), EntréesTab8DRF(NoPos + 1), WinSuivTab8DRF(Fix(NoPos / 2)))
                Next
            Case "61"
                ReDim ch(5)
                Array.Copy(CHP, pos, ch, 0, 6)
                Report = New Report6
                EffaceDonnéesDsReport(Report)
                TextesTradReportTab6(Report)
                ' TextesTradReportTab6 has just written gTab(74) to gTab(79) into these six zones;
                ' these lines replace them with the names copied from CHP.
                MetChDansItem(ch(0), 102, Report)
                MetChDansItem(ch(1), 103, Report)
                MetChDansItem(ch(2), 104, Report)
                MetChDansItem(ch(3), 105, Report)
                MetChDansItem(ch(4), 106, Report)
                MetChDansItem(ch(5), 107, Report)
            Case "62"
                ReDim ch(5)
                Array.Copy(CHP, pos, ch, 0, 6)
                Report = New Report2x3
                EffaceDonnéesDsReport(Report)
                TextesTradReportTab2x3(Report)
                MetChDansItem(ch(0), 108, Report)
                MetChDansItem(ch(1), 115, Report)
                MetChDansItem(ch(2), 116, Report)
                MetChDansItem(ch(3), 45, Report)
                MetChDansItem(ch(4), 46, Report)
                MetChDansItem(ch(5), 47, Report)
            Case "50"
                ReDim ch(4)
                Array.Copy(CHP, pos, ch, 0, 5)
                Report = New Report5
                EffaceDonnéesDsReport(Report)
                TextesTradReportTab5(Report)
                MetChDansItem(ch(0), 68, Report)
                MetChDansItem(ch(1), 69, Report)
                MetChDansItem(ch(2), 70, Report)
                MetChDansItem(ch(3), 71, Report)
                MetChDansItem(ch(4), 72, Report)
            Case "40"
                ReDim ch(3)
                Array.Copy(CHP, pos, ch, 0, 4)
                Report = New Report4
                EffaceDonnéesDsReport(Report)
                TextesTradReportTab4(Report)
                MetChDansItem(ch(0), 81, Report)
                MetChDansItem(ch(1), 82, Report)
                MetChDansItem(ch(2), 83, Report)
                MetChDansItem(ch(3), 84, Report)
            Case "30"
                ReDim ch(2)
                Array.Copy(CHP, pos, ch, 0, 3)
                Report = New Report3
                EffaceDonnéesDsReport(Report)
                TextesTradReportTab3(Report)
                MetChDansItem(ch(0), 45, Report)
                MetChDansItem(ch(1), 46, Report)
                MetChDansItem(ch(2), 47, Report)
            Case "20"
                ReDim ch(1)
                Array.Copy(CHP, pos, ch, 0, 2)
                Report = New Report2
                EffaceDonnéesDsReport(Report)
                TextesTradReportTab2(Report)
                MetChDansItem(ch(0), 4, Report)
                MetChDansItem(ch(1), 7, Report)
        End Select
        ' 0 prints, 1 exports a PDF; any other value produces no output, and the report is still
        ' disposed below.
        Select Case ModSorties.int_Rep_IMP_0_Or_PDF_1

            Case 0
                ' One copy, not collated; 0 and 0 as page numbers print all pages.
                Report.PrintToPrinter(1, False, 0, 0)

            Case 1
                Dim strPthForPDF As String = ModSorties.strPathForPDF
                ModSorties.PathSlash = ModSorties.strPathForPDF
                ' A trailing backslash is added when missing, so the file name can be appended
                ' directly.
                If Mid(ModSorties.PathSlash, Len(ModSorties.PathSlash), 1) <> "\" Then _
                    ModSorties.PathSlash = ModSorties.strPathForPDF & "\"
                ' The PDF takes its name from CHP(1) without its extension: a folder Out and
                ' CHP(1) ending in Cat12.CHP give Out\Cat12.pdf, replacing any file of that name
                ' through ExportToDisk.
                ModSorties.PathSlash = ModSorties.PathSlash & System.IO.Path.GetFileNameWithoutExtension(CHP(1)) & ".pdf"
                Report.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, ModSorties.PathSlash)
        End Select
        ' The report is released in both the print and the PDF cases once output is done.
        If Report IsNot Nothing Then Report.Dispose()


    End Sub

    ''' <summary>
    ''' Cuts the name before the first ".CHP" found in any case, wherever it appears: "Final.chp"
    ''' becomes "Final", and "A.CHP.bak" becomes "A".
    ''' </summary>
    Private Function NomCat_sansCHP(ByVal ch As String) As String
        If InStr(UCase(ch), ".CHP") <> 0 Then NomCat_sansCHP = Mid(ch, 1, InStr(UCase(ch), ".CHP") - 1) Else NomCat_sansCHP = ch
    End Function
End Module
