''' <summary>
''' Converts fight scores between a per-digit score string and points, and totals points per
''' competitor for display in a Crystal report. Competitor names come from Moduletestparam.gTab(74 +
''' i) and bout records from other fixed gTab ranges. ImprR, ImprRjujitsu, ImprRTabDePoules and
''' TabResultRGCdansPoule each fill a name/points table and hand it to VisualiseReportRGC, which
''' formats it, colours it and shows it modally. ScoreGauche and ScoreDroite split score strings at
''' "/", and ValDigitGauche turns the first three digits into 10, 7, 5 or 0. Mil2PtsPoule reads the
''' shared PointsDuPerdant, so callers must assign it first.
''' </summary>
Module ModOptions

    Public TpsAD As Integer
    Public Scoreboard_Judo_Clavier As Boolean
    Public boolJudoNouvRegle2013 As Boolean
    Public boolJudoNouvRegle As Boolean
    Public boolJudoRegleINT As Boolean
    Public JudogiBleu As Boolean

    Public JudoTempsCombat As Integer
    Public JudoTempsImmobilisation As Integer
    Public JudoTempsImmobIP As Integer
    Public JudoTempsImmobWA As Integer
    Public JudoTempsImmobYK As Integer
    Public JudoTempsImmobKK As Integer
    Public ChoixPrintRGC As Boolean

    Public FightTempsCombat As Integer
    Public FightTempsMédical As Integer

    Public ResultTemp As String
    Public intDuoScoreInt1déc2 As Integer
    Public intDuoNBJuges As Integer
    Public intDuoEgalBcom1Rcom2 As Integer
    Public intDuoNBdeSéries As Integer
    Public boolDuoNotesExtEnlevées As Boolean
    Public boolDuoRougeADroiteArbitreCentral As Boolean
    Public NewazaTpsCombat As Integer
    Public NewazaTpsMédic As Integer

    Public NewazaValDuIppon As Integer

    Public Tps25AD As Integer = 180
    Public Tps20AD As Integer = 120

    ''' <summary>
    ''' Starts True. Bascule_Mill_Points_dans_Frm rewrites it for every %-tagged box it toggles, so
    ''' after a call it reflects the last box processed: False if that box held a long score string,
    ''' True if its text was restored from its Tag.
    ''' </summary>
    Public bMillièmesEnCours As Boolean = True
    Public boolHANDI As Boolean = False

    Public FrmTicketBascule As Boolean = True
    ''' <summary>
    ''' Created once, when the module is first used, and shared by every piece of code that reads
    ''' it.
    ''' </summary>
    Public FrmTicket As New FormTicketFight

    ''' <summary>
    ''' Frm is untyped, so Controls, tag and text are resolved late, at run time. Only the form's
    ''' direct Controls are scanned, not controls inside containers. Every TextBox whose Tag
    ''' contains "%" has its text replaced by Mil2PtsWin; for example, "0100 / 0000" becomes "7 /
    ''' 0".
    ''' </summary>
    Sub MillièmesFormEnPoints(ByVal frm)
        Dim i As Integer
        For i = 0 To frm.Controls.Count - 1
            If TypeOf frm.Controls(i) Is TextBox Then
                If PourcentDansTag(frm.Controls(i).tag) Then
                    frm.Controls(i).text = Mil2PtsWin(frm.Controls(i).text)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' InStr gives the 1-based position of "%" or 0. Any non-zero position converts to True, while
    ''' a missing "%" or a Nothing tag leaves the function's default False.
    ''' </summary>
    Function PourcentDansTag(ByVal ch As String) As Boolean
        If InStr(ch, "%") Then PourcentDansTag = True
    End Function

    ''' <summary>
    ''' Uses the same scan as MillièmesFormEnPoints, but passes the whole box text to
    ''' ValDigitGauche. The box therefore ends up holding a single value ("10", "7", "5" or "0")
    ''' with no " / 0" suffix; for example, "0010 / 0000" scores its third character "1" and becomes
    ''' "5".
    ''' </summary>
    Sub MillièmesFormEnPointsDirect(ByVal frm)
        Dim i As Integer
        For i = 0 To frm.Controls.Count - 1
            If TypeOf frm.Controls(i) Is TextBox Then
                If PourcentDansTag(frm.Controls(i).tag) Then
                    frm.Controls(i).text = ValDigitGauche(frm.Controls(i).text)
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' Toggles each %-tagged TextBox between its long score string and its points, and uses the Tag
    ''' to store whichever form is not shown. Text longer than 7 characters counts as the long form:
    ''' it is saved in the Tag, with "%" kept so the box is still recognised, and replaced by
    ''' Mil2PtsSimple. Shorter text is swapped with the Tag content minus "%", so two calls restore
    ''' the original text; for example, "1000 / 0000" shows "10" and then comes back.
    ''' </summary>
    Sub Bascule_Mill_Points_dans_Frm(ByVal Frm As Windows.Forms.Form)
        Dim i As Integer
        Dim chaine As String
        Dim Bcommute As Boolean
        For i = 0 To Frm.Controls.Count - 1
            If TypeOf Frm.Controls(i) Is TextBox Then
                If PourcentDansTag(Frm.Controls(i).tag) Then
                    ' Bcommute is always True at this point, so the test depends only on
                    ' IsMilDansTxtBox.
                    Bcommute = True
                    If Bcommute = IsMilDansTxtBox(CType(Frm.Controls(i), System.Windows.Forms.TextBox)) Then
                        bMillièmesEnCours = False
                        Frm.Controls(i).tag = Frm.Controls(i).text & "%"
                        Frm.Controls(i).text = Mil2PtsSimple(Frm.Controls(i).text)
                    Else
                        bMillièmesEnCours = True
                        ' The saved text must be read before the Tag is overwritten with the
                        ' current text; doing these steps the other way round would lose it.
                        chaine = Replace(Frm.Controls(i).tag, "%", "")
                        Frm.Controls(i).tag = Frm.Controls(i).text & "%"
                        Frm.Controls(i).text = chaine
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' PointsDuPerdant must be set before Mil2PtsPoule runs, because Mil2PtsPoule reads the loser's
    ''' digits from that shared variable rather than from a parameter. Example: "0100/0000" sets
    ''' PointsDuPerdant to "0000", the winner side "0100" scores "7", and the result is "7 / 0".
    ''' </summary>
    Function Mil2PtsRGC(ByVal chMil As String, ByVal chnmVainq As String, ByVal chnmPerd As String) As String
        PointsDuPerdant = ScoreDroite(chMil)
        Dim res As String = ""
        res = Mil2PtsPoule(ScoreGauche(chMil), chnmVainq, chnmPerd)
        Mil2PtsRGC = res & " / 0"
    End Function

    ''' <summary>
    ''' Returns True for any argument; the array content is never examined.
    ''' </summary>
    Function IsRGC(ByVal tab() As String) As Boolean
        IsRGC = True
    End Function

    ''' <summary>
    ''' A box counts as holding the long score form when its text is longer than 7 characters: "1000
    ''' / 0000" (11 characters) gives True, and "10 / 0" (6 characters) gives False.
    ''' </summary>
    Function IsMilDansTxtBox(ByVal TxtBox As System.Windows.Forms.TextBox) As Boolean
        If Len(TxtBox.Text) > 7 Then IsMilDansTxtBox = True
    End Function

    ''' <summary>
    ''' UBound without a dimension gives the row bound, and only column 3 is checked. Blank cells
    ''' are skipped. Any non-blank cell shorter than 8 characters, such as "10 / 0", returns False
    ''' at once, so an all-blank column still gives True.
    ''' </summary>
    Function IsMil(ByVal tabResults(,) As String) As Boolean
        Dim i As Integer
        For i = 0 To UBound(tabResults)
            If (Trim(tabResults(i, 3)) <> "") And (Len(tabResults(i, 3)) < 8) Then IsMil = False : Exit Function
        Next i
        IsMil = True
    End Function

    ''' <summary>
    ''' Runs the same test as IsMil, but on column 4, with the cell trimmed before it is measured
    ''' and a threshold of 4 characters: "0100" passes, and "10" makes the result False.
    ''' </summary>
    Function IsMilPoule(ByVal tabResults(,) As String) As Boolean
        Dim i As Integer
        For i = 0 To UBound(tabResults)
            If (Trim(tabResults(i, 4)) <> "") And (Len(Trim(tabResults(i, 4))) < 4) Then IsMilPoule = False : Exit Function
        Next i
        IsMilPoule = True
    End Function

    ''' <summary>
    ''' Sets ValDuIppon and ValDuWA from the grades at the start of the two names, the text before
    ''' the first space of chNamV. Both grades must be recognised and neither may be in the
    ''' CB/CV/CO/CJ group; otherwise both outputs are "0". After that, a loser graded equal to or
    ''' above the winner gives "10" and "7", and a lower-graded loser gives "0" and "0". Example:
    ''' winner "1D ..." against loser "3D ..." gives 3 - 1 = 2, so "10" and "7".
    ''' </summary>
    Sub CoefGradeValDuPoint(ByVal chNamV As String, ByVal chNamP As String, ByRef ValDuIppon As String, ByRef ValDuWA As String)
        Dim idx As Integer
        Dim GradeV, GradeP As String
        Dim TypGradeV, TypGradeP As Integer
        Dim NewValDuP As Single
        idx = InStr(chNamV, " ")
        ' A name without a space has no grade prefix, so both values are set to "0" and no points
        ' are given.
        If idx = 0 Then ValDuIppon = "0" : ValDuWA = "0" : Exit Sub
        GradeV = Trim(Mid(chNamV, 1, idx - 1))

        Select Case GradeV
            Case Is = "CM", "cm" : TypGradeV = 0
            Case Is = "1D", "1d" : TypGradeV = 1
            Case Is = "2D", "2d" : TypGradeV = 2
            Case Is = "3D", "3d" : TypGradeV = 3
            Case Is = "4D", "4d" : TypGradeV = 4
            Case Is = "5D", "5d" : TypGradeV = 5
            ' The four grades grouped as 6 are accepted here but set both values to "0" further
            ' down.
            Case Is = "CB", "cb", "CV", "cv", "CO", "co", "CJ", "cj" : TypGradeV = 6
            Case Else
                ValDuIppon = "0"
                ValDuWA = "0"
                Exit Sub
        End Select


        ' The loser's prefix is cut at the position idx found in the winner's name. Every listed
        ' grade is two characters long, so a loser name with a listed grade yields that grade.
        GradeP = Trim(Mid(chNamP, 1, idx - 1))

        Select Case GradeP
            Case Is = "CM", "cm" : TypGradeP = 0
            Case Is = "1D", "1d" : TypGradeP = 1
            Case Is = "2D", "2d" : TypGradeP = 2
            Case Is = "3D", "3d" : TypGradeP = 3
            Case Is = "4D", "4d" : TypGradeP = 4
            Case Is = "5D", "5d" : TypGradeP = 5
            Case Is = "CB", "cb", "CV", "cv", "CO", "co", "CJ", "cj" : TypGradeP = 6
            Case Else : ValDuIppon = "0" : ValDuWA = "0" : Exit Sub
        End Select

        ' A grade in group 6 sets both values to "0", whichever side holds it.
        If TypGradeV = 6 Or TypGradeP = 6 Then
            ValDuIppon = "0"
            ValDuWA = "0"
            Exit Sub
        End If

        ' With both grades in 0..5, the difference lies in -5..5 and every value has a case below,
        ' so both ByRef outputs are always set on this path.
        NewValDuP = TypGradeP - TypGradeV
        Select Case NewValDuP
            Case 0, 1, 2, 3, 4, 5
                ValDuIppon = "10"
                ValDuWA = "7"
            Case -1, -2, -3, -4, -5
                ValDuIppon = "0"
                ValDuWA = "0"
        End Select
    End Sub

    ''' <summary>
    ''' Strips the "%" marker. Text shorter than 3 characters after trimming is returned as it is;
    ''' otherwise its first three characters decide the value through ValDigitGauche, so "0200 /
    ''' 0000" gives "10".
    ''' </summary>
    Function Mil2PtsSimple(ByVal chmil As String) As String
        chmil = Replace(chmil, "%", "")
        If Len(Trim(chmil)) < 3 Then
            Mil2PtsSimple = chmil
            Exit Function
        Else
            Dim CH1 As Object = ValDigitGauche(chmil)
            Mil2PtsSimple = CH1
        End If
    End Function

    ''' <summary>
    ''' Splits a "winner / loser" string at the first "/". A winner side under 3 characters, or one
    ''' starting with "X" in either case, is returned without its "%" but otherwise unchanged. Equal
    ''' sides give "0 / 0". In every other case the winner side's value is shown against 0; for
    ''' example, "0010 / 0001" gives "5 / 0".
    ''' </summary>
    Function Mil2PtsWin(ByVal chMil As String) As String
        chMil = Replace(chMil, "%", "")
        Dim ChRes As String
        Dim PtsV As String = ScoreGauche(chMil)
        Dim PtsPerd As String = ScoreDroite(chMil)
        Dim ChRes1 As String = ValDigitGauche(PtsV)
        Dim ChRes2 As String = ValDigitGauche(PtsPerd)
        If Len(Trim(PtsV)) < 3 Then
            Mil2PtsWin = chMil
        Else
            If UCase(Mid(Trim(PtsV), 1, 1)) = "X" Then Mil2PtsWin = chMil : Exit Function
            If PtsV = PtsPerd Then Mil2PtsWin = "0 / 0" : Exit Function
            ChRes = ChRes1 & " / " & "0"
            Mil2PtsWin = ChRes
        End If
    End Function

    ''' <summary>
    ''' Reads at most the first three characters, left to right, and returns on the first one that
    ''' scores: "1" in position 1 gives "10"; "1" or "2" in position 2 gives "7" or "10"; anything
    ''' but "0" in position 3 gives "5". Otherwise, including for an empty string, the result is
    ''' "0". Examples: "1000" gives "10", "0200" gives "10", "0030" gives "5", and "2000" or "0009"
    ''' gives "0".
    ''' </summary>
    Private Function ValDigitGauche(ByVal chP As String) As String
        Dim i As Integer

        For i = 1 To Len(chP)
            Select Case i
                Case 1
                    If Mid(chP, i, 1) = "1" Then ValDigitGauche = "10" : Exit Function
                Case 2
                    '-------------------modif du 6-2-11 ---------------------------
                    Select Case Mid(chP, i, 1)
                        Case Is = "1"
                            ValDigitGauche = "7" : Exit Function 'Donnera ippon,devient WazaAri,comptera 7pts
                        Case Is = "2"
                            ValDigitGauche = "10" : Exit Function 'Donnera ippon,il a 10
                    End Select
                    '----------------------------------------------------
                Case 3
                    ' Any character other than "0" counts here, including a letter or a space, so
                    ' "00X0" gives "5".
                    If Mid(chP, i, 1) <> "0" Then ValDigitGauche = "5" : Exit Function
            End Select
        Next i
        ValDigitGauche = "0"
    End Function

    ''' <summary>
    ''' Returns the trimmed text before the first "/". A blank input, a blank left side, or a string
    ''' with no "/" all give "0"; in the last case InStr gives 0 and the loop runs no times.
    ''' Example: " 1000 / 0000" gives "1000".
    ''' </summary>
    Function ScoreGauche(ByVal chg As String) As String
        Dim i, j As Integer
        Dim ch As String
        If Trim(chg) = "" Then ScoreGauche = "0" : Exit Function
        ch = ""
        i = Len(chg)
        j = InStr(chg, "/")
        For i = 1 To j - 1
            ch = ch & Mid(chg, i, 1)
        Next i
        If Trim(ch) = "" Then ScoreGauche = "0" : Exit Function
        ScoreGauche = Trim(ch)
    End Function

    ''' <summary>
    ''' Returns the trimmed text after the first "/". With no "/", InStr gives 0 and the loop copies
    ''' the whole string, so "1000" yields "1000" rather than "0". A blank right side gives "0".
    ''' </summary>
    Function ScoreDroite(ByVal chg As String) As String
        Dim i, j As Integer
        Dim ch As String
        If Trim(chg) = "" Then ScoreDroite = "0" : Exit Function
        ch = ""
        i = Len(chg)
        j = InStr(chg, "/")
        For i = j + 1 To Len(chg)
            ch = ch & Mid(chg, i, 1)
        Next i
        If Trim(ch) = "" Then ScoreDroite = "0" : Exit Function
        ScoreDroite = Trim(ch)
    End Function

    ''' <summary>
    ''' Totals points per competitor over a table of bouts and shows the totals in the report, also
    ''' writing each counted bout's points into a label on the bracket form. The first TypTabR flag
    ''' that is set chooses NumC (competitors) and NumR (bouts); if none is set, both stay 0 and the
    ''' report is empty. Names come from gTab(74 + i). Each bout occupies four gTab cells starting
    ''' at 801 + 4j: two fighter names, the name credited with the points, and the "left/right"
    ''' score.
    ''' </summary>
    Sub ImprR(ByRef Frm As Object, ByVal tab(,) As Integer, ByRef FrmRep As Object, ByVal tabRep(,) As Integer)

        Dim NumR, NumC As Integer
        Dim i, j, LgMaxNomC As Integer
        Dim PoulesV, PoulesP, PointObtenuPar1RencNomsTriés, PointObtenuPar1RencNomsPasTriés As String
        Dim Pts As String
        Dim TabOrdRGCMil(127, 1) As String
        Dim TabOrdNomV(127) As String
        Dim TabOrdNomP(63) As String
        Dim Rép As FormRGC
        Dim idxRencontre As Integer
        Dim CtrlLabRGC As Windows.Forms.Control
        Dim vainqueur As String
        Rép = New FormRGC

        ' Select Case True takes the first case whose flag is True, so when several flags are set
        ' the earliest listed one wins.
        Select Case True

            Case Is = Moduletestparam.TypTabR20
                NumR = 1 : NumC = 2
            Case Is = Moduletestparam.TypTabR30
                NumR = 3 : NumC = 3
            Case Is = Moduletestparam.TypTabR40
                NumR = 6 : NumC = 4
            Case Is = Moduletestparam.TypTabR50
                NumC = 5 : NumR = 10
            Case Is = Moduletestparam.TypTabR61
                NumR = 15 : NumC = 6
            Case Is = Moduletestparam.TypTabR62
                NumR = 7 : NumC = 6
            Case Is = Moduletestparam.TypTabR84
                NumR = 11 : NumC = 8
            Case Is = Moduletestparam.TypTabR83
                NumR = 11 : NumC = 8
            Case Is = Moduletestparam.TypTabR81
                NumR = 11 : NumC = 8
            Case Is = Moduletestparam.TypTabR86
                NumR = 11 : NumC = 8

            Case Is = Moduletestparam.TypTabR164
                NumR = 19 : NumC = 16
            Case Is = Moduletestparam.TypTabR163
                NumR = 23 : NumC = 16
            Case Is = Moduletestparam.TypTabR161
                NumR = 27 : NumC = 16
            Case Is = Moduletestparam.TypTabR165
                NumR = 23 : NumC = 16
            Case Is = Moduletestparam.TypTabR166
                NumR = 19 : NumC = 16


            Case Is = Moduletestparam.TypTabR324
                NumR = 37 : NumC = 32
            Case Is = Moduletestparam.TypTabR323
                NumR = 43 : NumC = 32
            Case Is = Moduletestparam.TypTabR321
                NumR = 59 : NumC = 32
            Case Is = Moduletestparam.TypTabR325
                NumR = 43 : NumC = 32
            Case Is = Moduletestparam.TypTabR326
                NumR = 35 : NumC = 32

            Case Is = Moduletestparam.TypTabR644
                NumR = 71 : NumC = 64
            Case Is = Moduletestparam.TypTabR643
                NumR = 79 : NumC = 64
            Case Is = Moduletestparam.TypTabR641
                NumR = 123 : NumC = 64
            Case Is = Moduletestparam.TypTabR646
                NumR = 71 : NumC = 64

            Case Is = Moduletestparam.TypTabR128
                NumR = 131 : NumC = 128

        End Select


        LgMaxNomC = 0
        ' Names fill column 0 of the totals table and the name list, and the longest name sets the
        ' report's name width.
        For i = 0 To NumC - 1
            TabOrdRGCMil(i, 0) = Moduletestparam.gTab(74 + i)
            TabOrdNomV(i) = Moduletestparam.gTab(74 + i)
            If Len(TabOrdRGCMil(i, 0)) > LgMaxNomC Then LgMaxNomC = Len(TabOrdRGCMil(i, 0))
        Next i
        ' The name width is capped at 38 characters; VisualiseReportRGC pads each name to this
        ' width plus 2.
        If LgMaxNomC > 38 Then LgMaxNomC = 38

        If IsRGC(TabOrdNomV) Then
            For i = 0 To NumC - 1
                PoulesV = TabOrdRGCMil(i, 0)
                ' The dashed string marks an empty slot; like a blank name, it receives no points.
                If (Trim(PoulesV) <> "- - - - - - - - - - - - - - - - -") And (Trim(PoulesV) <> "") Then
                    For j = 0 To NumR - 1
                        PoulesP = Moduletestparam.gTab(801 + j * 4 + 2)
                        PointObtenuPar1RencNomsTriés = Moduletestparam.gTab(801 + j * 4 + 0)
                        PointObtenuPar1RencNomsPasTriés = Moduletestparam.gTab(801 + j * 4 + 1)
                        ' vainqueur is set to the bout's other fighter, the one not named in the
                        ' credited cell.
                        Select Case PoulesP
                            Case Is = PointObtenuPar1RencNomsTriés
                                vainqueur = PointObtenuPar1RencNomsPasTriés
                            Case Is = PointObtenuPar1RencNomsPasTriés
                                vainqueur = PointObtenuPar1RencNomsTriés
                        End Select
                        ' Points are added only to the credited competitor's row, and not at all
                        ' when the other fighter is the empty marker.
                        If (PoulesP = PoulesV) And (vainqueur <> "- - - - - - - - - - - - - - - - -") Then
                            ' Mil2PtsPouleRGC returns "10", "7" or "0", so each bout adds at most
                            ' 10.
                            Pts = Mil2PtsPouleRGC(ScoreGauche(Moduletestparam.gTab(801 + j * 4 + 3)), PoulesP, ScoreDroite(Moduletestparam.gTab(801 + j * 4 + 3)), vainqueur)
                            ' Val of a still-empty cell is 0, so the first bout starts the total
                            ' from zero; the sum is stored back as text.
                            TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                            ' On the forms listed here, bouts whose 1-based number falls in the
                            ' given ranges are drawn on FrmRep, so their label is looked up there
                            ' through tabRep; every other bout uses tab on Frm. Column 3 of each
                            ' table holds the label identifier for bout j.
                            Select Case True
                                Case Frm.name = "Form64RI"
                                    Select Case j + 1
                                        Case 33 To 48, 65 To 80, 89 To 96, 101 To 112, 115 To 122
                                            CtrlLabRGC = RenvoieCtrl(tabRep(j, 3), FrmRep)
                                        Case Else
                                            CtrlLabRGC = RenvoieCtrl(tab(j, 3), Frm)
                                    End Select
                                Case Frm.name = "Form32RI"
                                    Select Case j + 1
                                        Case 25 To 32, 37 To 44, 47 To 58
                                            CtrlLabRGC = RenvoieCtrl(tabRep(j, 3), FrmRep)
                                        Case Else
                                            CtrlLabRGC = RenvoieCtrl(tab(j, 3), Frm)
                                    End Select
                                Case Frm.name = "Form64DRF"
                                    Select Case j + 1
                                        Case 61 To 74
                                            CtrlLabRGC = RenvoieCtrl(tabRep(j, 3), FrmRep)
                                        Case 77, 78
                                            CtrlLabRGC = RenvoieCtrl(tabRep(j, 3), FrmRep)
                                        Case Else
                                            CtrlLabRGC = RenvoieCtrl(tab(j, 3), Frm)
                                    End Select
                                Case Frm.name = "Form64SRF"
                                    Select Case j + 1
                                        Case 63 To 70
                                            CtrlLabRGC = RenvoieCtrl(tabRep(j, 3), FrmRep)
                                        Case Else
                                            CtrlLabRGC = RenvoieCtrl(tab(j, 3), Frm)
                                    End Select
                                Case Else
                                    CtrlLabRGC = RenvoieCtrl(tab(j, 3), Frm)
                            End Select
                            ' The label shows the bout's points against 0, for example "7 / 0".
                            CtrlLabRGC.Text = Pts & " / 0"
                        End If
                    Next j
                End If
            Next i

            VisualiseReportRGC(TabOrdRGCMil, NumC, LgMaxNomC)
        Else
            MillièmesFormEnPoints(Frm)
            CtrlLabRGC = RenvoieCtrlLabName("LabRGC", Frm)
            CtrlLabRGC.Text = "RGC"
            CtrlLabRGC.Text = "PTS"
            CtrlLabRGC.ForeColor = Color.Navy
        End If

    End Sub


    ''' <summary>
    ''' Uses the same competitor and bout layout as ImprR, with three differences: names are
    ''' compared without their "-" suffix (NomSansExt), no form labels are written, and each counted
    ''' bout is worth a flat 10 or 0. A bout scores 10 when the winner side of its score passes FI
    ''' and the score contains neither "H" nor "X". When gTab(5) is "4", a score containing "F" also
    ''' gives 0.
    ''' </summary>
    Sub ImprRjujitsu(ByRef Frm As Object, ByVal tab(,) As Integer, ByRef FrmRep As Object, ByVal tabRep(,) As Integer)

        Dim NumR, NumC As Integer
        Dim i, j, LgMaxNomC As Integer
        Dim PoulesV, PoulesP, PointObtenuPar1RencNomsTriés, PointObtenuPar1RencNomsPasTriés As String
        Dim Pts As String
        Dim TabOrdRGCMil(127, 1) As String
        Dim TabOrdNomV(127) As String
        Dim TabOrdNomP(63) As String
        Dim Rép As FormRGC
        Dim CtrlLabRGC As Windows.Forms.Control
        Dim vainqueur As String
        Dim ch As String
        Dim chRes As String
        Rép = New FormRGC

        Select Case True

            Case Is = Moduletestparam.TypTabR20
                NumR = 1 : NumC = 2
            Case Is = Moduletestparam.TypTabR30
                NumR = 3 : NumC = 3
            Case Is = Moduletestparam.TypTabR40
                NumR = 6 : NumC = 4
            Case Is = Moduletestparam.TypTabR50
                NumC = 5 : NumR = 10
            Case Is = Moduletestparam.TypTabR61
                NumR = 15 : NumC = 6
            Case Is = Moduletestparam.TypTabR62
                NumR = 7 : NumC = 6
            Case Is = Moduletestparam.TypTabR84
                NumR = 11 : NumC = 8
            Case Is = Moduletestparam.TypTabR83
                NumR = 11 : NumC = 8
            Case Is = Moduletestparam.TypTabR81
                NumR = 11 : NumC = 8
            Case Is = Moduletestparam.TypTabR86
                NumR = 11 : NumC = 8

            Case Is = Moduletestparam.TypTabR164
                NumR = 19 : NumC = 16
            Case Is = Moduletestparam.TypTabR163
                NumR = 23 : NumC = 16
            Case Is = Moduletestparam.TypTabR161
                NumR = 27 : NumC = 16
            Case Is = Moduletestparam.TypTabR165
                NumR = 23 : NumC = 16
            Case Is = Moduletestparam.TypTabR166
                NumR = 19 : NumC = 16

            Case Is = Moduletestparam.TypTabR324
                NumR = 37 : NumC = 32
            Case Is = Moduletestparam.TypTabR323
                NumR = 43 : NumC = 32
            Case Is = Moduletestparam.TypTabR321
                NumR = 59 : NumC = 32
            Case Is = Moduletestparam.TypTabR325
                NumR = 43 : NumC = 32
            Case Is = Moduletestparam.TypTabR326
                NumR = 35 : NumC = 32

            Case Is = Moduletestparam.TypTabR644
                NumR = 71 : NumC = 64
            Case Is = Moduletestparam.TypTabR643
                NumR = 79 : NumC = 64
            Case Is = Moduletestparam.TypTabR641
                NumR = 123 : NumC = 64
            Case Is = Moduletestparam.TypTabR646
                NumR = 71 : NumC = 64

            Case Is = Moduletestparam.TypTabR128
                NumR = 131 : NumC = 128

        End Select


        LgMaxNomC = 0
        For i = 0 To NumC - 1
            TabOrdRGCMil(i, 0) = Moduletestparam.gTab(74 + i)
            TabOrdNomV(i) = Moduletestparam.gTab(74 + i)
            If Len(TabOrdRGCMil(i, 0)) > LgMaxNomC Then LgMaxNomC = Len(TabOrdRGCMil(i, 0))
        Next i
        If LgMaxNomC > 38 Then LgMaxNomC = 38

        If IsRGC(TabOrdNomV) Then
            For i = 0 To NumC - 1
                ' NomSansExt leaves the dashed empty marker intact because its "-" is at position
                ' 1, so the comparison below still recognises it.
                PoulesV = NomSansExt(TabOrdRGCMil(i, 0))
                If (Trim(PoulesV) <> "- - - - - - - - - - - - - - - - -") And (Trim(PoulesV) <> "") Then
                    For j = 0 To NumR - 1
                        PoulesP = NomSansExt(Moduletestparam.gTab(801 + j * 4 + 2))
                        PointObtenuPar1RencNomsTriés = NomSansExt(Moduletestparam.gTab(801 + j * 4 + 0))
                        PointObtenuPar1RencNomsPasTriés = NomSansExt(Moduletestparam.gTab(801 + j * 4 + 1))

                        Select Case PoulesP
                            Case Is = PointObtenuPar1RencNomsTriés
                                vainqueur = PointObtenuPar1RencNomsPasTriés
                                ' ch is read only when the credited name matches one of the two
                                ' fighters.
                                ch = Moduletestparam.gTab(801 + j * 4 + 3)
                            Case Is = PointObtenuPar1RencNomsPasTriés
                                vainqueur = PointObtenuPar1RencNomsTriés
                                ch = Moduletestparam.gTab(801 + j * 4 + 3)
                        End Select
                        ' A bout counts only when MatchRGC accepts the credited name and the other
                        ' fighter, the score contains no "H", "X" or "M", and EliminéX is False
                        ' for the credited name.
                        If MatchRGC(PoulesP, vainqueur) And _
                        InStr(ch, "H") = 0 And InStr(ch, "X") = 0 And InStr(ch, "M") = 0 And _
                        Not EliminéX(PoulesP) _
                        Then

                            If (PoulesP = PoulesV) And (vainqueur <> "- - - - - - - - - - - - - - - - -") Then
                                chRes = Moduletestparam.gTab(801 + j * 4 + 3)
                                If FI(ScoreGauche(chRes)) Then
                                    If InStr(chRes, "H") = 0 And InStr(chRes, "X") = 0 Then Pts = "10" Else Pts = "0"
                                Else
                                    Pts = "0"
                                End If
                                If Moduletestparam.gTab(5) = "4" Then
                                    If InStr(chRes, "F") Then Pts = "0"
                                End If
                                TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                            End If

                        End If
                    Next j
                End If
            Next i

            VisualiseReportRGC(TabOrdRGCMil, NumC, LgMaxNomC)
        Else
            MillièmesFormEnPoints(Frm)
            CtrlLabRGC = RenvoieCtrlLabName("LabRGC", Frm)
            CtrlLabRGC.Text = "RGC"
            CtrlLabRGC.Text = "PTS"
            CtrlLabRGC.ForeColor = Color.Navy
        End If

    End Sub


    ''' <summary>
    ''' Returns the text before the first "-", or the whole text when it has no "-" or the "-" is
    ''' its first character. Example: "NAME-CLUB" gives "NAME".
    ''' </summary>
    Function NomSansExt(ByVal nm As String) As String
        Dim idx As Integer
        idx = InStr(nm, "-")
        If idx > 1 Then NomSansExt = Mid(nm, 1, InStr(nm, "-") - 1) Else NomSansExt = nm
    End Function


    ''' <summary>
    ''' InStr returns positions, and Or combines them bitwise, so any non-zero result converts to
    ''' True. The function is True when the text contains "50", "99" or "FI" anywhere, as in "0050";
    ''' otherwise it keeps the default False.
    ''' </summary>
    Function FI(ByVal ch As String) As Boolean
        If InStr(ch, "50") Or InStr(ch, "99") Or InStr(ch, "FI") Then FI = True
    End Function

    ''' <summary>
    ''' Looks up a "-" separated entry by its first field among gTab(10) to gTab(73) and returns the
    ''' stored entry in full. Entries that are Nothing, blank or the dashed empty marker are
    ''' skipped, and the first match wins. Text without "-", or with no match, comes back unchanged.
    ''' Example: "NAME-x" matches a stored "NAME-A-B" and returns "NAME-A-B".
    ''' </summary>
    Function Entrée_telle_que_dans_ENREG(ByVal ch As String) As String
        If InStr(ch, "-") = 0 Then Entrée_telle_que_dans_ENREG = ch : Exit Function
        Dim ModifchDatDeNais() As String = Split(ch, "-")
        Dim SansFormatDesDates As String = ModifchDatDeNais(0)
        Dim TbModif() As String
        Dim i As Integer
        For i = 10 To 73
            If Moduletestparam.gTab(i) = Nothing Then
            ElseIf Trim(Moduletestparam.gTab(i)) <> "" And Trim(Moduletestparam.gTab(i)) <> "- - - - - - - - - - - - - - - - -" Then
                TbModif = Split(Moduletestparam.gTab(i), "-")
                If TbModif Is Nothing Then Entrée_telle_que_dans_ENREG = ch : Exit Function
                If TbModif(0) = ModifchDatDeNais(0) Then
                    Entrée_telle_que_dans_ENREG = Moduletestparam.gTab(i) : Exit Function
                End If
            End If
        Next i
        Entrée_telle_que_dans_ENREG = ch
    End Function

    ''' <summary>
    ''' Rebuilds a "-" separated entry into at most four fields. One field gets three empty fields
    ''' appended ("A" becomes "A---"). Two fields keep the second one as the last ("A-B" becomes
    ''' "A--B"). Three or four fields are rejoined as they are. More than four keep the first field
    ''' and the last three ("A-B-C-D-E" becomes "A-C-D-E"). A blank first field gives an empty
    ''' string.
    ''' </summary>
    Private Function Formateà4Champs(ByVal chs As String) As String
        Dim infos As String = ""
        Dim strs() As String = Split(chs, "-")
        If Trim(strs(0)) = "" Then Formateà4Champs = "" : Exit Function
        If UBound(strs) = 0 Then infos = strs(0) & "---"
        If UBound(strs) = 1 Then infos = strs(0) & "--" & strs(1)
        If UBound(strs) = 2 Then infos = strs(0) & "-" & strs(1) & "-" & strs(2)
        If UBound(strs) = 3 Then infos = strs(0) & "-" & strs(1) & "-" & strs(2) & "-" & strs(3)
        If UBound(strs) > 3 Then infos = strs(0) & "-" & strs(UBound(strs) - 2) & "-" & strs(UBound(strs) - 1) & "-" & strs(UBound(strs))
        Formateà4Champs = infos
    End Function

    ''' <summary>
    ''' Formats a name/points table into report lines, colours them by group and shows the report
    ''' modally. TabGagnants is typed as Array, so TabGagnants(i, 0) is indexed late-bound and
    ''' accepts each caller's two-column table. Only the first nComb rows are read: empty and dashed
    ''' rows are dropped, and j counts the lines kept. Each line is the name padded to maxLg + 2,
    ''' then " - ", then the points, with " points" appended unless the total is "0".
    ''' </summary>
    Sub VisualiseReportRGC(ByVal TabGagnants As Array, ByVal nComb As Integer, ByVal maxLg As Integer)

        Dim ptrBleuClub As System.Drawing.Color
        Dim ptrRougeAsso As System.Drawing.Color
        Dim ptrBleuRégl As System.Drawing.Color
        Dim ptrMauveReg As System.Drawing.Color

        Dim frmNew As Form2
        Dim i, j, IdxTabNoms As Integer
        Dim rep As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim chtemp As String
        Dim tbZones(127) As String
        Dim tab() As Object
        Dim arr() As System.Drawing.Color
        IdxTabNoms = 1
        j = 0
        For i = 0 To nComb - 1
            If TabGagnants(i, 0) <> "- - - - - - - - - - - - - - - - -" And Trim(TabGagnants(i, 0)) <> "" Then
                TabGagnants(i, 0) = FormateText(TabGagnants(i, 0), maxLg + 2)
                ' A competitor with no counted bout shows "0".
                If Trim(TabGagnants(i, 1)) = "" Then TabGagnants(i, 1) = "0"
                tbZones(j) = TabGagnants(i, 0) & " - " & TabGagnants(i, 1)
                If TabGagnants(i, 1) <> "0" Then tbZones(j) = tbZones(j) & " points"
                IdxTabNoms = IdxTabNoms + 1
                j = j + 1
            End If
        Next i
        ' TriTabZone receives the line count and the line array before any line is read for
        ' output, so any reordering it does decides both the report order and the colour grouping.
        TriTabZone(j, tbZones)
        ReDim arr(3)
        ptrBleuClub = System.Drawing.Color.Black 'black
        ptrRougeAsso = System.Drawing.Color.Navy
        ptrBleuRégl = System.Drawing.Color.Green 'green
        ptrMauveReg = System.Drawing.Color.Red 'Red

        ' arr holds four colours, cycled through by idxCouleur Mod 4, so the fifth group uses
        ' black again.
        arr(0) = ptrBleuClub
        arr(1) = ptrRougeAsso
        arr(2) = ptrBleuRégl
        arr(3) = ptrMauveReg

        ' Seeding the group key from the first line keeps the first group at colour index 0. The
        ' key is the first two characters of PartieZone applied to the line.
        Dim chPoulePrec As String = Mid(PartieZone(tbZones(0)), 1, 2)
        Dim chPouleSuivt As String
        Dim idxCouleur As Integer = 0
        ' The report template depends on the competitor count (under 7, under 34, or more), and
        ' RGCText4 goes to object 17, 45 or 75 respectively.
        Select Case Moduletestparam.nConcurrents
            Case Is < 7
                rep = New ReportPouleRGC : MetChDansItem(RGCText4, 17, rep)
            Case Is < 34
                rep = New ReportPouleRGC2 : MetChDansItem(RGCText4, 17 + 28, rep)
            Case Else
                rep = New ReportRGC : MetChDansItem(RGCText4, 47 + 28, rep)
        End Select

        frmNew = New Form2
        Dim chRGC As String = ""
        chtemp = ""
        ' Objects 0, 4 and 1 receive the header texts and the title with the category name, object
        ' 3 later receives the date, and line i goes to object 10 + i.
        MetChDansItem(RGCText1, 0, rep)
        MetChDansItem(RGCText2, 4, rep)
        MetChDansItem(Title & " - " & NomCat, 1, rep)
        ' Evens out the number of "-" fields across all 128 slots before Formateà4Champs and
        ' FormateSortie cut each line into columns.
        formateEntréesDeTab(tbZones)

        For i = 1 To j
            chRGC = Formateà4Champs(tbZones(i - 1))
            chtemp = FormateSortie(chRGC)
            MetChDansItem(chtemp, 10 + i, rep)
            chPouleSuivt = Mid(PartieZone(chRGC), 1, 2)
            ' A new two-character group key advances the colour, so adjacent lines with the same
            ' key share a colour.
            If chPoulePrec <> chPouleSuivt Then
                idxCouleur += 1
                chPoulePrec = chPouleSuivt
            End If
            ' Mod 4 keeps the index inside arr, and object 10 + i receives both the line's text
            ' and its colour.
            MetCoulDansItemNbDERep(arr(idxCouleur Mod 4), 10 + i, rep)
        Next i
        ' Only the part before the first space of the converted gTab(4) value is printed.
        tab = Split(AAAAMMJJHHMMSSVersDateSys(Moduletestparam.gTab(4)), " ")
        MetChDansItem(tab(0), 3, rep)
        frmNew.CrystalReportViewer1.ReportSource = rep
        ' ShowDialog blocks until the viewer is closed, and only then are the report and the form
        ' disposed.
        frmNew.ShowDialog()
        rep.Dispose()
        frmNew.Dispose()
    End Sub

    ''' <summary>
    ''' Compares the first three digit positions of the winner and loser score strings. Where the
    ''' loser's digit is equal or greater, the winner's digit becomes "0"; otherwise it stays.
    ''' Characters from position 4 on are kept, and Val of a non-digit is 0. Example: "0110" against
    ''' "0100" gives "0010", because position 2 cancels and position 3 remains.
    ''' </summary>
    Function strSoustract_PtsV_PtsP(ByVal PtsV As String, ByVal PtsP As String) As String
        strSoustract_PtsV_PtsP = PtsV
        Dim NbPV As Integer
        Dim NbPP As Integer
        Dim i As Integer
        For i = 1 To 3
            NbPV = Val(Mid(PtsV, i, 1))
            NbPP = Val(Mid(PtsP, i, 1))
            If NbPP >= NbPV Then
                strSoustract_PtsV_PtsP = Mid(strSoustract_PtsV_PtsP, 1, (i - 1)) & "0" & Mid(strSoustract_PtsV_PtsP, i + 1)
            Else
                strSoustract_PtsV_PtsP = Mid(strSoustract_PtsV_PtsP, 1, (i - 1)) & Mid(strSoustract_PtsV_PtsP, i, 1) & Mid(strSoustract_PtsV_PtsP, i + 1)
            End If
        Next
    End Function

    ''' <summary>
    ''' Lowers one digit of the four-character score Pts1 according to a penalty character in Pts2.
    ''' For a six-character Pts2, only position 6 is read: "A", "F", "H", "M" or "X" lowers the
    ''' first digit, and anything else leaves Pts1 as it is. For other lengths, position 5 is read
    ''' under boolJudoNouvRegle and position 6 otherwise. There, "1", "2" and "3" lower the 4th, 3rd
    ''' and 2nd digit; letters lower the 2nd digit under the new rule, and "4" or letters lower the
    ''' 1st digit otherwise. Unlisted characters change nothing.
    ''' </summary>
    Function strEnlèveA_Pts1_LesPointsObtenusParPénalitésDe_Pts2(ByVal Pts1 As String, ByVal Pts2 As String) As String
        Dim pen As String
        If Len(Pts2) = 6 Then
            pen = Mid(Pts2, 6, 1)
            Select Case pen
                Case Is = "A", "F", "H", "M", "X"
                    strEnlèveA_Pts1_LesPointsObtenusParPénalitésDe_Pts2 = Ote1000(Pts1)
                Case Else ' 1 shido
                    strEnlèveA_Pts1_LesPointsObtenusParPénalitésDe_Pts2 = Pts1
            End Select
        Else
            ' Example with boolJudoNouvRegle True: Pts2 "00002" has "2" at position 5, so Pts1
            ' "0110" goes through Ote10 and becomes "0100".
            If boolJudoNouvRegle = True Then
                pen = Mid(Pts2, 5, 1)
                Select Case pen
                    Case Is = "0" 'Pas de pénalité ; on retourne Pts1
                        Return Pts1
                    Case Is = "1" : Pts1 = Ote1(Pts1) '1 pénalité
                    Case Is = "2" : Pts1 = Ote10(Pts1) '2 pénalités
                    Case Is = "3", "A", "F", "H", "M", "X" : Pts1 = Ote100(Pts1) '3 pénalités
                End Select
            Else 'boolJudoNouvRegle = false
                pen = Mid(Pts2, 6, 1)
                Select Case pen
                    Case Is = "0" 'Pas de pénalité ; on retourne Pts1
                        Return Pts1
                    Case Is = "1" : Pts1 = Ote1(Pts1) '1 pénalité
                    Case Is = "2" : Pts1 = Ote10(Pts1) '2 pénalités
                    Case Is = "3" : Pts1 = Ote100(Pts1) '3 pénalités
                    Case Is = "4", "A", "F", "H", "M", "X" : Pts1 = Ote1000(Pts1) '4+ pénalités
                End Select
            End If
        End If
        Return Pts1
    End Function

    ''' <summary>
    ''' Cancels the digits that the loser matched, using strSoustract_PtsV_PtsP against the shared
    ''' PointsDuPerdant, which the caller must set first. The remainder is then scored with
    ''' ValDigitGauche. Example: "0100" against "0000" returns "7", and "0010" against "0010"
    ''' cancels to "0000", scores "0" and is raised to "1".
    ''' </summary>
    Function Mil2PtsPoule(ByVal chMil As String, ByVal chnmVainq As String, ByVal chnmPerd As String) As String
        Dim PointsduVaincu As String = chMil
        Dim PointsdePerdant As String = PointsDuPerdant
        Dim lng, i As Integer
        Dim res As String
        Dim tb(63) As String
        For i = 0 To Moduletestparam.nConcurrents - 1
            tb(i) = Moduletestparam.gTab(74 + i)
        Next i
        PointsduVaincu = strSoustract_PtsV_PtsP(PointsduVaincu, PointsdePerdant)
        lng = Len(PointsduVaincu)
        res = ValDigitGauche(PointsduVaincu)
        ' A remainder that scores "0" becomes the Integer 1, which is converted to the string "1",
        ' so the result is never "0".
        If res = "0" Then res = 1
        Mil2PtsPoule = res
    End Function

    ''' <summary>
    ''' Joins the two score halves as "V/P", passes them to conv_FenRes_en_ptsV_ptsP and reads the
    ''' result as "_" separated fields. Only a first field of exactly "7" or "10" is kept; a result
    ''' without "_", or any other first field, gives "0".
    ''' </summary>
    Function Mil2PtsPouleRGC(ByVal PtsV As String, ByVal chnmVainq As String, ByVal PtsP As String, ByVal chnmPerd As String) As String
        Dim str As String = conv_FenRes_en_ptsV_ptsP(PtsV & "/" & PtsP)
        If InStr(str, "_") = 0 Then Mil2PtsPouleRGC = "0" : Exit Function
        Dim tb() As Object = Split(str, "_")
        Dim ValV As Object = tb(0)
        If Not (ValV = "7") And Not (ValV = "10") Then Mil2PtsPouleRGC = "0" : Exit Function
        Mil2PtsPouleRGC = tb(0)
    End Function

    ''' <summary>
    ''' Maps a bout score to its grade-dependent value: "7" becomes ValDuWazAri and "10" becomes
    ''' ValDuIppon, both taken from CoefGradeValDuPoint, so a win over a lower grade can count 0.
    ''' Any other score goes to the IsRGC check, which returns True here, so the result is "0".
    ''' Example: a 2D winner over a 1D loser scoring "10" gets "0", and the reverse gets "10".
    ''' </summary>
    Function RetournePtsEnFonctDuGrade(ByVal NameV As String, ByVal NameP As String, ByVal Pts As String) As String
        Dim ValDuIppon As String
        Dim ValDuWazAri As String
        Dim i As Integer
        Dim tb(63) As String
        For i = 0 To Moduletestparam.nConcurrents - 1
            tb(i) = Moduletestparam.gTab(74 + i)
        Next i
        Call CoefGradeValDuPoint(NameV, NameP, ValDuIppon, ValDuWazAri)
        Select Case Pts

            Case Is = "7" : RetournePtsEnFonctDuGrade = ValDuWazAri
            Case Is = "10" : RetournePtsEnFonctDuGrade = ValDuIppon
            Case Else
                If Not IsRGC(tb) Then
                    RetournePtsEnFonctDuGrade = Pts
                Else
                    RetournePtsEnFonctDuGrade = "0"
                End If
        End Select
    End Function

    ''' <summary>
    ''' Lowers the 4th digit of a four-character score by one and keeps the first three. Str puts a
    ''' leading space before non-negative values, which CInt ignores. A "0" digit becomes "-1", so
    ''' "0000" turns into "000-1" and the string grows by one character.
    ''' </summary>
    Private Function Ote1(ByVal chVq As String) As String
        Dim nb As Integer = CInt(Str(Val(Mid(chVq, 4, 1)) - 1))
        Return (Mid(chVq, 1, 3)) & CStr(nb)
    End Function

    ''' <summary>
    ''' Does the same for the 3rd digit and keeps the 4th: "0110" gives "0100".
    ''' </summary>
    Private Function Ote10(ByVal chVq As String) As String
        Dim nb As Integer = CInt(Str(Val(Mid(chVq, 3, 1)) - 1))
        Return (Mid(chVq, 1, 2)) & CStr(nb) & (Mid(chVq, 4, 1))
    End Function

    ''' <summary>
    ''' Does the same for the 2nd digit: "0110" gives "0010".
    ''' </summary>
    Private Function Ote100(ByVal chVq As String) As String
        Dim nb As Integer = CInt(Str(Val(Mid(chVq, 2, 1)) - 1))
        Return (Mid(chVq, 1, 1)) & CStr(nb) & (Mid(chVq, 3, 2))
    End Function

    ''' <summary>
    ''' Does the same for the 1st digit: "1000" gives "0000".
    ''' </summary>
    Private Function Ote1000(ByVal chVq As String) As String
        Dim nb As Integer = CInt(Str(Val(Mid(chVq, 1, 1)) - 1))
        Return CStr(nb) & (Mid(chVq, 2, 3))
    End Function

    ''' <summary>
    ''' Gives every entry as many "-" separators as the entry with the most. For an entry short by
    ''' lg separators, the last field is kept, the earlier fields are rejoined, and " - -", " - - -"
    ''' or " - - - -" is inserted before the last field, adding a net 1, 2 or 3 separators. Example:
    ''' with a maximum of two separators, "A - 5" becomes "A  - - 5". The changes are written into
    ''' the array the caller passed.
    ''' </summary>
    Private Sub formateEntréesDeTab(ByRef Tb As System.Array)
        Dim LgMaxTb As Integer = UBound(Tb)
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim MaxLgChsInfo As Integer = 0
        Dim lg As Integer = 0
        Dim str As String = ""
        Dim infos As String = ""
        Dim chTracesEntré As String = ""
        Dim chtemp As String = ""
        Dim ch() As String

        For i = 0 To LgMaxTb
            ch = Split(Tb(i), "-")
            If UBound(ch) > MaxLgChsInfo Then MaxLgChsInfo = UBound(ch)
        Next i

        For i = 0 To LgMaxTb
            str = CStr(Tb(i))
            ch = Split(str, "-")
            lg = (MaxLgChsInfo - UBound(ch))
            Select Case UBound(ch)
                Case 0 : infos = ""
                Case 1 : infos = ch(0)
                Case 2 : infos = ch(0) & "-" & ch(1)
                Case 3 : infos = ch(0) & "-" & ch(1) & "-" & ch(2)
                Case 4 : infos = ch(0) & "-" & ch(1) & "-" & ch(2) & "-" & ch(3)
            End Select
            Select Case UBound(ch)
                Case 0 : chTracesEntré = ""
                Case 1 : chTracesEntré = ch(1)
                Case 2 : chTracesEntré = ch(2)
                Case 3 : chTracesEntré = ch(3)
                Case 4 : chTracesEntré = ch(4)
            End Select
            ' An lg of 3 or more always gets the same three-separator filler.
            Select Case lg
                Case 0 : chtemp = str
                Case 1 : chtemp = infos & " - -" & chTracesEntré
                Case 2 : chtemp = infos & " - - -" & chTracesEntré
                Case Else : chtemp = infos & " - - - -" & chTracesEntré
            End Select

            Tb(i) = chtemp
        Next i

    End Sub

    ''' <summary>
    ''' Lays the "-" fields out in fixed-width columns of 35, 20, 25 and 10 characters, dropping the
    ''' separators and any field after the fourth. A blank string is returned as it is. Example:
    ''' "NAME-CLUB" gives NAME padded to 35 characters followed by CLUB padded to 20.
    ''' </summary>
    Private Function FormateSortie(ByVal str As String) As String

        Dim racobjet As System.Array
        Dim str1 As String = ""
        Dim tmp As String
        If Trim(str) = "" Then FormateSortie = str : Exit Function
        racobjet = Split(str, "-")

        Select Case UBound(racobjet) + 1

            Case Is = 0
                FormateSortie = str
            Case Is = 1
                str1 = formateA_long_x(racobjet(0), 35)
                FormateSortie = str1
            Case Is = 2
                str = formateA_long_x(racobjet(0), 35)
                str1 = formateA_long_x(racobjet(1), 20)
                FormateSortie = str & str1
            Case Is = 3
                str = formateA_long_x(racobjet(0), 35)
                str1 = formateA_long_x(racobjet(1), 20)
                tmp = formateA_long_x(racobjet(2), 25)
                FormateSortie = str & str1 & tmp
            Case Else
                str = formateA_long_x(racobjet(0), 35)
                str1 = formateA_long_x(racobjet(1), 20)
                tmp = formateA_long_x(racobjet(2), 25)
                FormateSortie = str & str1 & tmp & formateA_long_x(racobjet(3), 10)
        End Select
    End Function

    ''' <summary>
    ''' Pads the string with spaces to exactly x characters, or truncates it to its first x
    ''' characters: ("AB", 5) gives "AB   ".
    ''' </summary>
    Private Function formateA_long_x(ByVal strCh As String, ByVal x As Integer) As String
        formateA_long_x = Nothing
        Dim LgParam As Integer = 0
        Dim LgChaine As Integer = 0
        LgParam = Len(strCh)
        LgChaine = x - LgParam
        If LgChaine < 0 Then
            formateA_long_x = Mid(strCh, 1, x)
        Else
            formateA_long_x = strCh & StrDup(LgChaine, " ")
        End If
    End Function

    ''' <summary>
    ''' Rep is late-bound. The object at index Nb of the report's ReportObjects is cast to a
    ''' TextObject, so Nb must point to a text object.
    ''' </summary>
    Sub MetCoulDansItemNbDERep(ByVal Coul As System.Drawing.Color, ByVal Nb As Integer, ByVal Rep As Object)
        Dim txtObj As CrystalDecisions.CrystalReports.Engine.TextObject
        txtObj = Rep.ReportDefinition.ReportObjects.Item(Nb)
        txtObj.Color = Coul
    End Sub

    ''' <summary>
    ''' Totals grade-weighted points for a pool table. Each record from gTab(405) to gTab(421) is
    ''' split on "@". Field 0 is the pool size index, and fighter k (k = 0 to 5) has its name at 13
    ''' + 14k, five win flags at 14 + 14k to 18 + 14k, and five bout results at 20 + 14k to 24 +
    ''' 14k. The pool-stage totals are then topped up with TabDesPtsRGCDuTabFinalTabDePoules before
    ''' display.
    ''' </summary>
    Sub ImprRTabDePoules()
        Dim Pts As String
        Dim Rép As FormRGC
        Dim i, j, LgMaxNomC As Integer
        ' nbRencPoule is set to the competitor count and sizes the name loop, one row per name.
        Dim nbRencPoule As Integer = Moduletestparam.nConcurrents
        Pts = ""
        Dim PoulesV, PoulesP As String
        Dim TabOrdRGCMil(63, 1) As String
        Dim TabOrdNomV(63) As String
        Dim TabOrdNomP(63) As String
        Rép = New FormRGC
        LgMaxNomC = 0
        Dim TabPtsFinal(,) As String
        Dim Rencontre As System.Array

        For i = 0 To nbRencPoule - 1
            TabOrdRGCMil(i, 0) = Moduletestparam.gTab(74 + i)
            TabOrdNomV(i) = Moduletestparam.gTab(74 + i)
            If Len(TabOrdRGCMil(i, 0)) > LgMaxNomC Then LgMaxNomC = Len(TabOrdRGCMil(i, 0))
        Next i
        If LgMaxNomC > 38 Then LgMaxNomC = 38

        If IsRGC(TabOrdNomV) Then
            For i = 0 To nbRencPoule - 1
                PoulesV = TabOrdRGCMil(i, 0)
                For j = 405 To 421
                    If Trim(Moduletestparam.gTab(j)) <> "" Then
                        Rencontre = Split(Trim(Moduletestparam.gTab(j)), "@")
                        ' Select Case stops at the first fighter slot whose name equals PoulesV,
                        ' so a name appearing twice in a record is counted only in its first slot.
                        Select Case PoulesV
                            Case Is = Rencontre(13)
                                If Rencontre(14) = "1" Then
                                    ' For the m-th win flag of fighter k, the m-th digit d of
                                    ' TbSuiteDeRencontresParTailleDePoule(size, k + 1) numbers the
                                    ' opponent, whose name sits at field 14d - 1: d = 1 gives
                                    ' field 13, and d = 2 gives field 27. The result at 20 + 14k +
                                    ' (m - 1) is then weighted by grade.
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 1), 1, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(20))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(15) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 1), 2, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(21))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(16) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 1), 3, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(22))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(17) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 1), 4, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(23))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(18) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 1), 5, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(24))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                            Case Is = Rencontre(27)
                                If Rencontre(28) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 2), 1, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(34))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(29) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 2), 2, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(35))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(30) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 2), 3, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(36))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(31) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 2), 4, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(37))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(32) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 2), 5, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(38))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                            Case Is = Rencontre(41)
                                If Rencontre(42) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 3), 1, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(48))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(43) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 3), 2, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(49))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(44) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 3), 3, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(50))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(45) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 3), 4, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(51))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(46) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 3), 5, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(52))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                            Case Is = Rencontre(55)
                                If Rencontre(56) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 4), 1, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(62))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(57) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 4), 2, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(63))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(58) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 4), 3, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(64))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(59) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 4), 4, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(65))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(60) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 4), 5, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(66))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                            Case Is = Rencontre(69)
                                If Rencontre(70) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 5), 1, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(76))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(71) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 5), 2, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(77))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(72) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 5), 3, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(78))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(73) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 5), 4, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(79))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(74) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 5), 5, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(80))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                            Case Is = Rencontre(83)
                                If Rencontre(84) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 6), 1, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(90))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(85) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 6), 2, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(91))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(86) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 6), 3, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(92))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(87) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 6), 4, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(93))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If
                                If Rencontre(88) = "1" Then
                                    PoulesP = Rencontre(14 * CInt(Mid(Moduletestparam.TbSuiteDeRencontresParTailleDePoule(CInt(Rencontre(0)), 6), 5, 1)) - 1)
                                    Pts = RetournePtsEnFonctDuGrade(PoulesV, PoulesP, Rencontre(94))
                                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(Pts)
                                End If

                        End Select
                    End If
                Next j
            Next i

            ' The final-stage table is built from the same gTab(74 + i) names in the same order,
            ' so rows are combined only where the names agree at the same index.
            TabPtsFinal = TabDesPtsRGCDuTabFinalTabDePoules()

            For i = 0 To UBound(TabPtsFinal)
                If TabPtsFinal(i, 0) = TabOrdRGCMil(i, 0) Then
                    TabOrdRGCMil(i, 1) = Val(TabOrdRGCMil(i, 1)) + Val(TabPtsFinal(i, 1))
                End If
            Next i

            VisualiseReportRGC(TabOrdRGCMil, nbRencPoule, LgMaxNomC)
        End If

    End Sub

    ''' <summary>
    ''' Totals points for a single pool whose bouts are stored from gTab(801) in records of six
    ''' cells: two names, a win flag for each, a score handed to the points functions, and a score
    ''' checked for penalty letters. tbult gives the last record start for 2 to 6 competitors; for
    ''' example, 4 competitors give 801 + 36, so records start at 801, 807 and so on up to 837. The
    ''' totals are shown with a name width of 28.
    ''' </summary>
    Sub TabResultRGCdansPoule()
        Dim NomVainq, NomPerd, ChRAzRGC2, sousPts, Pts As String
        Dim i, nbSS As Integer
        Dim TabNomsPoule(,) As String
        Dim Poule() As String
        Dim TabDesPoints() As Integer
        ReDim Poule(Moduletestparam.nConcurrents - 1)
        ReDim TabDesPoints(Moduletestparam.nConcurrents - 1)
        ReDim TabNomsPoule(Moduletestparam.nConcurrents - 1, 1)

        For i = 0 To Moduletestparam.nConcurrents - 1
            Poule(i) = Moduletestparam.gTab(74 + i)
        Next i
        Dim tbult() As Integer = {0, 0, 6, 18, 36, 60, 90, 0}
        Dim debTabNoms As Integer = 801
        Dim finTabNoms As Integer = 801 + tbult(Moduletestparam.nConcurrents)

        For i = debTabNoms To finTabNoms Step 6

            ' Only records whose first flag is "1" or "0" are read. The first fighter wins on "1",
            ' the second wins when its flag at i + 3 is "1", and otherwise the record is skipped.
            If Trim(Moduletestparam.gTab(i + 2)) = "1" Or Trim(Moduletestparam.gTab(i + 2)) = "0" Then
                Dim vainqueur = "1"
                If vainqueur = Trim(Moduletestparam.gTab(i + 2)) Then
                    NomVainq = Trim(Moduletestparam.gTab(i))
                    ChRAzRGC2 = Trim(Moduletestparam.gTab(i + 1))
                    NomPerd = Trim(Moduletestparam.gTab(i + 4))
                    sousPts = Trim(Moduletestparam.gTab(i + 5))
                Else
                    If vainqueur = Trim(Moduletestparam.gTab(i + 3)) Then
                        NomVainq = Trim(Moduletestparam.gTab(i + 1))
                        ChRAzRGC2 = Trim(Moduletestparam.gTab(i))
                        NomPerd = Trim(Moduletestparam.gTab(i + 4))
                        sousPts = Trim(Moduletestparam.gTab(i + 5))
                    Else
                        Continue For
                    End If
                End If

                If MatchRGC(NomVainq, ChRAzRGC2) And _
                ((InStr(sousPts, "H") = 0) And (InStr(sousPts, "X") = 0) And (InStr(sousPts, "M") = 0) And (InStr(sousPts, "F") = 0)) And _
                Not EliminéX(NomVainq) _
                Then
                    ' gTab(5) chooses the scoring. "1" sets PointsDuPerdant and uses
                    ' Mil2PtsPouleRGC on the two score cells. "3" and "4" give a flat 10 when FI
                    ' matches the score at i + 4, and 0 otherwise.
                    Select Case Moduletestparam.gTab(5)
                        Case Is = "1" : PointsDuPerdant = sousPts : Pts = Mil2PtsPouleRGC(NomPerd, NomVainq, sousPts, ChRAzRGC2)
                        Case Is = "3", "4"
                            If FI(NomPerd) Then Pts = "10" Else Pts = "0"
                    End Select
                    For nbSS = 0 To (Moduletestparam.nConcurrents - 1)
                        ' Pts is text added to an Integer slot and is converted implicitly; every
                        ' slot that holds the winner's name is credited.
                        If Poule(nbSS) = NomVainq Then TabDesPoints(nbSS) += Pts
                    Next nbSS
                End If

            End If
        Next i

        For i = 0 To Moduletestparam.nConcurrents - 1
            TabNomsPoule(i, 0) = Poule(i)
            ' Integer totals are stored into the String table as text.
            TabNomsPoule(i, 1) = TabDesPoints(i)
        Next i

        VisualiseReportRGC(TabNomsPoule, Moduletestparam.nConcurrents, 28)

    End Sub

    ''' <summary>
    ''' Collects the non-blank final-stage bout records from gTab(1616) to gTab(1856) and from
    ''' gTab(1860) to gTab(1874); each record is "@" separated as name 1, name 2, winner and "V/P"
    ''' score. Each winner's Mil2PtsPouleRGC points are added to every pool slot with that name. The
    ''' result is an nConcurrents by 2 table of name and total, in the gTab(74 + i) order that
    ''' ImprRTabDePoules relies on.
    ''' </summary>
    Function TabDesPtsRGCDuTabFinalTabDePoules() As String(,)
        Dim NomPerd, NomVainq, PtsP, PtsV As String
        Dim TbRencontres() As String
        Dim i As Integer
        Dim nbRenc As Integer = 0
        Dim nbSS As Integer
        Dim Nom1, Nom2, Pts As String
        Dim TabNomsPoule(,) As String
        Dim TabDesPoints() As Integer
        Dim Poule() As String
        Dim Rencontre As Object

        For i = 1616 To 1856
            If Trim(Moduletestparam.gTab(i)) <> "" Then
                ' ReDim Preserve grows the list one record at a time and keeps the earlier
                ' entries; with no records the array stays Nothing, and the loop over records runs
                ' no times.
                ReDim Preserve TbRencontres(nbRenc)
                TbRencontres(nbRenc) = Trim(Moduletestparam.gTab(i))
                nbRenc = nbRenc + 1
            End If
        Next i
        For i = 1860 To 1874
            If Trim(Moduletestparam.gTab(i)) <> "" Then
                ReDim Preserve TbRencontres(nbRenc)
                TbRencontres(nbRenc) = Trim(Moduletestparam.gTab(i))
                nbRenc = nbRenc + 1
            End If
        Next i

        ReDim Poule(Moduletestparam.nConcurrents - 1)
        ReDim TabDesPoints(Moduletestparam.nConcurrents - 1)
        ReDim TabNomsPoule(Moduletestparam.nConcurrents - 1, 1)

        For i = 0 To Moduletestparam.nConcurrents - 1
            Poule(i) = Moduletestparam.gTab(74 + i)
        Next i

        If IsRGC(Poule) Then
            For i = 0 To nbRenc - 1
                Rencontre = Split(TbRencontres(i), "@")
                If UBound(Rencontre) >= 3 Then
                    Nom1 = Rencontre(0)
                    Nom2 = Rencontre(1)
                    NomVainq = Rencontre(2)
                    PtsV = ScoreGauche(Rencontre(3))
                    PtsP = ScoreDroite(Rencontre(3))
                    ' The loser is whichever of the two names is not the winner.
                    If NomVainq = Nom1 Then NomPerd = Nom2 Else NomPerd = Nom1
                End If
                ' The shared loser score is set before the points call, for the functions that
                ' read it.
                PointsDuPerdant = PtsP
                Pts = Mil2PtsPouleRGC(PtsV, NomVainq, PtsP, NomPerd)
                For nbSS = 0 To Moduletestparam.nConcurrents - 1
                    If Poule(nbSS) = NomVainq Then TabDesPoints(nbSS) += Pts
                Next nbSS
            Next i

            For i = 0 To Moduletestparam.nConcurrents - 1
                TabNomsPoule(i, 0) = Poule(i)
                TabNomsPoule(i, 1) = TabDesPoints(i)
            Next i
        End If

        Return TabNomsPoule
    End Function

    ''' <summary>
    ''' Returns True when any direct control of the form, of any type, has "%" in its Tag and more
    ''' than 2 characters of text, such as a box holding "0100". The loop keeps going after a match,
    ''' but the result stays True.
    ''' </summary>
    Function isMil_dans_TextBox_de_Poules_spéciale(ByVal frm As System.Windows.Forms.Form) As Boolean
        isMil_dans_TextBox_de_Poules_spéciale = False
        Dim Ctrl As System.Windows.Forms.Control
        For Each Ctrl In frm.Controls
            Dim BoolCi As Boolean = PourcentDansTag(Ctrl.Tag)
            Dim BoolSi As Boolean = (Len(Ctrl.Text) > 2)
            If BoolCi And BoolSi Then
                isMil_dans_TextBox_de_Poules_spéciale = True
            End If
        Next
    End Function

End Module
