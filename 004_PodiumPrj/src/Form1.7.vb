' Turns one competition record, held as the string array TbChp, into a block of podium lines, and
' passes each line to ajout1ItemABigTabPodiums. The method first derives the date text into the
' shared field dateCompét. It then chooses a branch from the length of TbChp(9), and for simple
' events also from the event code in TbChp(3). Each branch copies a fixed run of cells into the
' fields P1 to P6, or P1 to P8, and writes a header and the ranked names. Several branches then
' add extra placings by asking a match-loser lookup about the match numbers listed in one of the
' strListe_CLASS_NoMatch strings. It writes nothing when the first podium cell is blank.
Imports VB = Microsoft.VisualBasic
Imports System.Net.Sockets


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads TbChp only through fixed indices, so the array must reach the highest index the chosen
    ''' branch uses. That is 272 for code 20, several hundred for most codes, and 1507 for the
    ''' branch that reads the 1500 block. The fields P1 to P8 and dateCompét are left holding this
    ''' record's values. This stays true after an early exit, because each branch assigns them
    ''' before it tests P1. When no case matches, the P fields keep whatever an earlier call left in
    ''' them.
    ''' </summary>
    Private Sub ExtraitP1P2P3P4P5P6DeTbChp(ByVal TbChp() As String)
        ' TbChp(4) goes through AAAAMMJJHHMMSSVersDateSys, and the result is turned into text and
        ' split on single spaces. Only the part before the first space is kept as dateCompét, so a
        ' converted value such as "<date> <time>" keeps just "<date>". Text with no space is kept
        ' whole.
        Dim tbDateAMromptu() As Object = Split(CStr(AAAAMMJJHHMMSSVersDateSys(TbChp(4))), " ")
        dateCompét = CStr(tbDateAMromptu(0))
        ' A blank or empty TbChp(9) selects the simple-event table keyed on TbChp(3). Any other
        ' length goes to the Case Else branch, which reads the fixed 1500 block and then branches
        ' again on that same length.
        Select Case Len(Trim(TbChp(9))) 'zone qualification
            Case 0 'épreuves simples event 
                ' The event code is trimmed before it is compared, so padding such as " 30" still
                ' matches. A code that matches no case writes nothing and leaves P1 to P6
                ' untouched.
                Select Case Trim(TbChp(3)) 'type épreuves simples 
                    ' Only two podium cells are read, 270 and 271. The fields P3 to P6 are cleared
                    ' so they carry nothing over from a previous record.
                    Case "20"
                        P1 = TbChp(270)
                        P2 = TbChp(271)
                        P3 = ""
                        P4 = ""
                        P5 = ""
                        P6 = ""
                        ' This blank test is the only guard in each branch. It makes a record with
                        ' no first place produce no lines at all, not even the header. P2 and the
                        ' later cells are written whether or not they are blank.
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ' Every branch that writes anything begins with this same three-line
                        ' layout. First comes a spacer line of spaces, then the TbChp(0) text and
                        ' the date joined by two spaces, then TbTemp(2) framed by asterisks.
                        ' TbTemp(2) comes from form state, not from TbChp, so it must be set
                        ' before this method is called.
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                    ' Codes 30, 40, 50, 61 and 161 all read their cells from index 350 upward.
                    ' They differ only in how many consecutive cells they take, from three for
                    ' code 30 up to six.
                    Case "30"
                        P1 = TbChp(350)
                        P2 = TbChp(351)
                        P3 = TbChp(352)
                        P4 = ""
                        P5 = ""
                        P6 = ""
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                    ' Four places are read from 350 to 353, and P5 and P6 are cleared.
                    Case "40"
                        P1 = TbChp(350)
                        P2 = TbChp(351)
                        P3 = TbChp(352)
                        P4 = TbChp(353)
                        P5 = ""
                        P6 = ""
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("4 : " + P4)

                    ' Five places are read from 350 to 354, and only P6 is cleared.
                    Case "50"
                        P1 = TbChp(350)
                        P2 = TbChp(351)
                        P3 = TbChp(352)
                        P4 = TbChp(353)
                        P5 = TbChp(354)
                        P6 = ""
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("4 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)

                        'ex championnats de Strasbourg 2016 TABPP8 tennis de table sans finale
                    Case "61"
                        ' All six fields come from the consecutive cells 350 to 355, and each is
                        ' printed under its own label from 1 to 6.
                        P1 = TbChp(350)
                        P2 = TbChp(351)
                        P3 = TbChp(352)
                        P4 = TbChp(353)
                        P5 = TbChp(354)
                        P6 = TbChp(355)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("4 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("6 : " + P6)
                        'natation , marche 
                    Case "62" 'pour ne pas avoir de "VIDES" dans justificatif
                        ' The six cells are not contiguous. The code reads 304 to 306 and then 309
                        ' to 311, skipping 307 and 308. The labels still run straight from 1 to 6.
                        P1 = TbChp(304)
                        P2 = TbChp(305)
                        P3 = TbChp(306)
                        P4 = TbChp(309)
                        P5 = TbChp(310)
                        P6 = TbChp(311)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("4 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("6 : " + P6)
                        'orientations
                    Case "81", "83", "84"
                        ' Codes 81, 83 and 84 read six consecutive cells from index 296.
                        P1 = TbChp(296)
                        P2 = TbChp(297)
                        P3 = TbChp(298)
                        P4 = TbChp(299)
                        P5 = TbChp(300)
                        P6 = TbChp(301)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ' From this branch onward, the fourth cell is printed under label 3 and
                        ' the sixth under label 5. So the output shows "3 :" twice and "5 :"
                        ' twice, and the rank labels are not unique.
                        ajout1ItemABigTabPodiums("3 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("5 : " + P6)
                        'épreuves qualifiantes basket hand .. 
                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        ' The list is a comma-separated run of pairs: a placing label, then a
                        ' match number. For example, "9,31,9,32" yields the pairs (9,31) and
                        ' (9,32), and both results are printed under label 9.
                        tima = Split(strListe_CLASS_NoMatch_8RI, ",")
                        Dim i As Integer
                        ' The loop stops at UBound minus one and moves two items at a time, so it
                        ' only ever reads complete pairs. With five items, for example, UBound is
                        ' 4 and i takes the values 0 and 2. The fifth item is never read, which
                        ' keeps tima(i + 1) inside the array.
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            ' The match number is passed as text together with the whole record.
                            ' The lookup works out the losing name from TbChp itself, so the extra
                            ' placings come from the record's match cells, not from P1 to P6.
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP(tima(i + 1), TbChp)
                            ' Both the dash string and an empty result are dropped, so only a real
                            ' name produces a line. Matches with no recorded result therefore add
                            ' nothing.
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next

                        'pentathlon moderne sans finale 
                    Case "161"
                        ' This reads the same cells as code 61, 350 to 355, but labels them with
                        ' the repeated 3 and 5. It then adds losers taken from the 16RI list
                        ' rather than the 8RI one.
                        P1 = TbChp(350)
                        P2 = TbChp(351)
                        P3 = TbChp(352)
                        P4 = TbChp(353)
                        P5 = TbChp(354)
                        P6 = TbChp(355)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("3 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("5 : " + P6)
                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        tima = Split(strListe_CLASS_NoMatch_16RI, ",")
                        Dim i As Integer
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP(tima(i + 1), TbChp)
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next
                        'épreuves qualifiantes judo tennis volley , ..
                    Case "163", "164", "165"
                        ' Codes 163 to 165 read six cells from index 338. The inner Select below
                        ' then chooses their loser list from the same TbChp(3) value.
                        P1 = TbChp(338)
                        P2 = TbChp(339)
                        P3 = TbChp(340)
                        P4 = TbChp(341)
                        P5 = TbChp(342)
                        P6 = TbChp(343)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("3 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("5 : " + P6)
                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        ' Codes 163 and 165 share the 16DR list, and 164 uses 16SR. Because the
                        ' outer case only admits these three codes, tima is always assigned before
                        ' the loop runs.
                        Select Case Trim(TbChp(3))
                            Case "163", "165"
                                tima = Split(strListe_CLASS_NoMatch_16DR, ",")
                            Case "164"
                                tima = Split(strListe_CLASS_NoMatch_16SR, ",")
                        End Select

                        Dim i As Integer
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP(tima(i + 1), TbChp)
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next
                        'épreuves qualifiantes badminton rugby , ....
                    Case "321"
                        ' Code 321 reads six cells from 360 and uses the 32RI list for its extra
                        ' placings.
                        P1 = TbChp(360)
                        P2 = TbChp(361)
                        P3 = TbChp(362)
                        P4 = TbChp(363)
                        P5 = TbChp(364)
                        P6 = TbChp(365)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("3 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("5 : " + P6)
                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        tima = Split(strListe_CLASS_NoMatch_32RI, ",")
                        Dim i As Integer
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP(tima(i + 1), TbChp)
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next
                        'épreuves qualifiantes escrime tkd , ....
                    Case "323", "324", "325"
                        ' Codes 323 to 325 read cells 355 to 360. This range overlaps cells that
                        ' code 321 and the 350-based codes read for their own podiums.
                        P1 = TbChp(355)
                        P2 = TbChp(356)
                        P3 = TbChp(357)
                        P4 = TbChp(358)
                        P5 = TbChp(359)
                        P6 = TbChp(360)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("3 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("5 : " + P6)
                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        ' As in the 16-entry branch, codes 323 and 325 share the 32DR list and 324
                        ' uses 32SR, so tima is set for every code this case admits.
                        Select Case Trim(TbChp(3))
                            Case "323", "325"
                                tima = Split(strListe_CLASS_NoMatch_32DR, ",")
                            Case "324"
                                tima = Split(strListe_CLASS_NoMatch_32SR, ",")
                        End Select
                        Dim i As Integer
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP(tima(i + 1), TbChp)
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next
                        'épreuves qui nécessite CLASSE qualifiantes athlé GR , ....
                    Case "641", "643", "644"
                        ' Codes 641, 643 and 644 read six cells from index 456. The Select below
                        ' gives each code its own 64-entry list: RI, DR or SR.
                        P1 = TbChp(456)
                        P2 = TbChp(457)
                        P3 = TbChp(458)
                        P4 = TbChp(459)
                        P5 = TbChp(460)
                        P6 = TbChp(461)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("3 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("5 : " + P6)
                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        Select Case Trim(TbChp(3))
                            Case "641"
                                tima = Split(strListe_CLASS_NoMatch_64RI, ",")
                            Case "643"
                                tima = Split(strListe_CLASS_NoMatch_64DR, ",")
                            Case "644"
                                tima = Split(strListe_CLASS_NoMatch_64SR, ",")
                        End Select
                        Dim i As Integer
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP(tima(i + 1), TbChp)
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next
                    Case "86", "166", "326", "646", "128"
                        ' These five codes, 86, 166, 326, 646 and 128, read the same 1500 to 1507
                        ' block as the qualification branch below. They add no loser lookup,
                        ' because the two extra cells give the placings under label 7.
                        P1 = TbChp(1500)
                        P2 = TbChp(1501)
                        P3 = TbChp(1502)
                        P4 = TbChp(1503)
                        P5 = TbChp(1504)
                        P6 = TbChp(1505)
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ajout1ItemABigTabPodiums("1 : " + P1)
                        ajout1ItemABigTabPodiums("2 : " + P2)
                        ajout1ItemABigTabPodiums("3 : " + P3)
                        ajout1ItemABigTabPodiums("3 : " + P4)
                        ajout1ItemABigTabPodiums("5 : " + P5)
                        ajout1ItemABigTabPodiums("5 : " + P6)
                        ' The two label-7 lines are written even when cells 1506 and 1507 are
                        ' blank, unlike the Case Else lines, which each check for blank text
                        ' first. P7 and P8 are not assigned in this branch.
                        ajout1ItemABigTabPodiums("7 : " + TbChp(1506))
                        ajout1ItemABigTabPodiums("7 : " + TbChp(1507))
                End Select
            Case Else
                ' All eight fields are taken from 1500 to 1507 before the length test. So a
                ' TbChp(9) length other than 2, 4, 8 or 16 still updates P1 to P8, but writes no
                ' lines.
                P1 = TbChp(1500)
                P2 = TbChp(1501)
                P3 = TbChp(1502)
                P4 = TbChp(1503)
                P5 = TbChp(1504)
                P6 = TbChp(1505)
                P7 = TbChp(1506)
                P8 = TbChp(1507)
                ' The trimmed length of TbChp(9) is tested again to pick how many extra placings
                ' are looked up. Lengths 2 and 4 only print the podium, while lengths 8 and 16 add
                ' losers from the pool lists.
                Select Case Len(Trim(TbChp(9)))
                    Case 2
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ' Each label is written only when its cell is not blank, so a short final
                        ' list produces fewer lines. P1 has already been checked above, so the
                        ' first test always passes here.
                        If Trim(P1) <> "" Then ajout1ItemABigTabPodiums("1 : " + P1)
                        If Trim(P2) <> "" Then ajout1ItemABigTabPodiums("2 : " + P2)
                        If Trim(P3) <> "" Then ajout1ItemABigTabPodiums("3 : " + P3)
                        If Trim(P4) <> "" Then ajout1ItemABigTabPodiums("3 : " + P4)
                        If Trim(P5) <> "" Then ajout1ItemABigTabPodiums("5 : " + P5)
                        If Trim(P6) <> "" Then ajout1ItemABigTabPodiums("5 : " + P6)
                        If Trim(P7) <> "" Then ajout1ItemABigTabPodiums("5 : " + P7)
                        If Trim(P8) <> "" Then ajout1ItemABigTabPodiums("5 : " + P8)
                    Case 4
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ' Length 4 gives exactly the same output as length 2: the header plus the
                        ' non-blank cells from 1500 to 1507, with no loser lookup.
                        If Trim(P1) <> "" Then ajout1ItemABigTabPodiums("1 : " + P1)
                        If Trim(P2) <> "" Then ajout1ItemABigTabPodiums("2 : " + P2)
                        If Trim(P3) <> "" Then ajout1ItemABigTabPodiums("3 : " + P3)
                        If Trim(P4) <> "" Then ajout1ItemABigTabPodiums("3 : " + P4)
                        If Trim(P5) <> "" Then ajout1ItemABigTabPodiums("5 : " + P5)
                        If Trim(P6) <> "" Then ajout1ItemABigTabPodiums("5 : " + P6)
                        If Trim(P7) <> "" Then ajout1ItemABigTabPodiums("5 : " + P7)
                        If Trim(P8) <> "" Then ajout1ItemABigTabPodiums("5 : " + P8)
                    Case 8
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ' Length 8 prints the same podium lines as lengths 2 and 4. The pool loser
                        ' lookup that follows depends on the value of TbChp(7).
                        If Trim(P1) <> "" Then ajout1ItemABigTabPodiums("1 : " + P1)
                        If Trim(P2) <> "" Then ajout1ItemABigTabPodiums("2 : " + P2)
                        If Trim(P3) <> "" Then ajout1ItemABigTabPodiums("3 : " + P3)
                        If Trim(P4) <> "" Then ajout1ItemABigTabPodiums("3 : " + P4)
                        If Trim(P5) <> "" Then ajout1ItemABigTabPodiums("5 : " + P5)
                        If Trim(P6) <> "" Then ajout1ItemABigTabPodiums("5 : " + P6)
                        If Trim(P7) <> "" Then ajout1ItemABigTabPodiums("5 : " + P7)
                        If Trim(P8) <> "" Then ajout1ItemABigTabPodiums("5 : " + P8)
                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        ' TbChp(7) picks the pool-list variant. With value "1", the eight-entry
                        ' case stops after the podium lines. With value "2", it uses the
                        ' TB8POULESBIS list.
                        Select Case Trim(TbChp(7))
                            Case "1"
                                ' Leaving here skips the loop entirely, so the eight-entry case
                                ' with value "1" writes only the header and the P lines.
                                Exit Sub
                            Case "2"
                                tima = Split(strListe_CLASS_NoMatch_TB8POULESBIS, ",")
                        End Select
                        Dim i As Integer
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            ' This uses the TABPOULES form of the loser lookup, not the one used
                            ' by the simple-event branches. The pairs are read with the same
                            ' label-then-match layout and the same dash and empty-string filter.
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP_TABPOULES(tima(i + 1), TbChp)
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next
                    Case 16
                        If Trim(P1) = "" Then
                            Exit Sub
                        End If
                        ajout1ItemABigTabPodiums("           ")
                        ajout1ItemABigTabPodiums(TbChp(0) + "  " + dateCompét)
                        ajout1ItemABigTabPodiums("* * * " + TbTemp(2) + " * * * ")
                        ' Length 16 prints the podium lines first and then looks up losers from
                        ' one of two 16-entry pool lists, chosen by TbChp(7).
                        If Trim(P1) <> "" Then ajout1ItemABigTabPodiums("1 : " + P1)
                        If Trim(P2) <> "" Then ajout1ItemABigTabPodiums("2 : " + P2)
                        If Trim(P3) <> "" Then ajout1ItemABigTabPodiums("3 : " + P3)
                        If Trim(P4) <> "" Then ajout1ItemABigTabPodiums("3 : " + P4)
                        If Trim(P5) <> "" Then ajout1ItemABigTabPodiums("5 : " + P5)
                        If Trim(P6) <> "" Then ajout1ItemABigTabPodiums("5 : " + P6)
                        If Trim(P7) <> "" Then ajout1ItemABigTabPodiums("5 : " + P7)
                        If Trim(P8) <> "" Then ajout1ItemABigTabPodiums("5 : " + P8)

                        Dim tima() As String
                        Dim tempNumCLASSE As String
                        Dim résult As String
                        ' Value "1" selects TB16POULES and value "2" selects TB16POULESBIS. Unlike
                        ' the eight-entry case, both values go on to the loop.
                        Select Case Trim(TbChp(7))
                            Case "1"
                                tima = Split(strListe_CLASS_NoMatch_TB16POULES, ",")
                            Case "2"
                                tima = Split(strListe_CLASS_NoMatch_TB16POULESBIS, ",")
                        End Select
                        Dim i As Integer
                        ' This is the same pairwise walk as above: even positions hold the label
                        ' and odd positions hold the match number. Each name that is found is
                        ' written as "label : name" after all eight podium lines.
                        For i = 0 To UBound(tima) - 1 Step 2
                            tempNumCLASSE = tima(i)
                            résult = strFonctRetounePerdantDeMatch_NO_de_TABCHP_TABPOULES(tima(i + 1), TbChp)
                            If (résult <> "- - - - - - - - - - - - - - - - -") And (résult <> "") Then
                                ajout1ItemABigTabPodiums(tempNumCLASSE + " : " + résult)
                            End If
                        Next
                End Select
        End Select
    End Sub
End Class
