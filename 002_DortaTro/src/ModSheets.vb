''' <summary>
''' Bouts started from the bracket and pool sheets. Every sheet hands over its table of boxes (one
''' row per bout, row = bout number - 1): the two competitor boxes first, then the winner box and
''' the score box. LanceMatchSimple plays the bout whose names are already in NomduRouge and
''' NomDuBlanc, as ModuleTABINT.LanceMatchINT128 does for the 128 sheets.
''' </summary>
Module ModSheets

    Public Const CaseVide As String = "- - - - - - - - - - - - - - - - -"

    ''' <summary>
    ''' A real competitor: neither empty, nor the dash placeholder, nor "XXXXX" (absent).
    ''' </summary>
    Function EstUnCombattant(ByVal Nom As String) As Boolean
        Select Case Trim(Nom)
            Case "", CaseVide, "XXXXX"
                Return False
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Plays the bout NomduRouge against NomDuBlanc (NumMatch set by the caller): with two
    ''' competitors the call screen and the discipline's scoreboard open and set the winner, the
    ''' loser and their points; with one, the other goes through with "xxxxx" as points. A
    ''' cancelled bout leaves MatchAnnulé set for the caller.
    ''' </summary>
    Sub LanceMatchSimple()
        Dim def1 As Boolean = EstUnCombattant(NomduRouge)
        Dim def2 As Boolean = EstUnCombattant(NomDuBlanc)

        If def1 And def2 Then
            Dim frmmatch As New FormAppel
            frmmatch.ShowDialog()
            frmmatch.Dispose()

            Select Case gTab(5)
                Case 1
                    Dim frmmatchJudo As Form
                    If Not boolJudoNouvRegle Then
                        frmmatchJudo = New FormMatchJUDO1024
                    ElseIf Scoreboard_Judo_Clavier Then
                        frmmatchJudo = New FormMatchJUDO1024CLAV
                    Else
                        frmmatchJudo = New FormMatchJUDO1024TER
                    End If
                    frmmatchJudo.ShowDialog()
                    frmmatchJudo.Dispose()
                Case 2
                    Dim frmmatchDuoDec As New FormMatchDuoDéc1024
                    frmmatchDuoDec.ShowDialog()
                    frmmatchDuoDec.Dispose()
                Case 3
                    Dim frmmatchFIGHTING As Form
                    If ScoreboardFigth = "FR" Then
                        frmmatchFIGHTING = New FormMatchFighting1024
                    Else
                        frmmatchFIGHTING = New FormMatchFightingBIS
                    End If
                    frmmatchFIGHTING.ShowDialog()
                    frmmatchFIGHTING.Dispose()
                Case 4
                    Dim frmmatchNewaza As New FormMatchNewaza1024
                    frmmatchNewaza.ShowDialog()
                    frmmatchNewaza.Dispose()
            End Select
            If MatchAnnulé Then Exit Sub

            ' A loser whose points end in "X" did not fight: he is recorded as absent.
            If gTab(5) = "1" Or gTab(5) = "3" Or gTab(5) = "4" Then
                If Right(PointsDuPerdant & "", 1) = "X" Then NomDuPerdant = "XXXXX"
            End If
        Else
            Select Case True
                Case (Not def1) And (Not def2)
                    NomDuPerdant = "XXXXX"
                    NomDuVainqueur = CaseVide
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
    End Sub

    ''' <summary>
    ''' Fills the SePrépare names (the next two bouts with two competitors) for the call screen,
    ''' from the rows after the bout being played.
    ''' </summary>
    Private Sub PrépareLesSuivants(ByVal ii As Integer, ByVal frm As Object, ByVal TbInd(,) As Integer)
        Dim r, n As Integer
        Dim c1, c2 As Control
        SePrépareRouge = "" : SePrépareBlanc = "" : SePrépareRouge3 = "" : SePrépareBlanc3 = ""
        NumMatch2 = "0" : NumMatch3 = "0"
        For r = ii + 1 To UBound(TbInd, 1)
            c1 = RenvoieCtrl(TbInd(r, 0), frm)
            c2 = RenvoieCtrl(TbInd(r, 1), frm)
            If c1 Is Nothing Or c2 Is Nothing Then Continue For
            If EstUnCombattant(c1.Text) And EstUnCombattant(c2.Text) Then
                n += 1
                If n = 1 Then
                    SePrépareRouge = c1.Text : SePrépareBlanc = c2.Text : NumMatch2 = CStr(r + 1)
                Else
                    SePrépareRouge3 = c1.Text : SePrépareBlanc3 = c2.Text : NumMatch3 = CStr(r + 1)
                    Exit For
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads the two boxes of bout MatchN on frm and plays it. Returns False when the bout could
    ''' not be played (an empty box) or was cancelled; the winner and loser names then stay what
    ''' the winner box and the loser box (column iColPerdant, 0 for none) hold, so a caller that
    ''' copies them changes nothing.
    ''' </summary>
    Private Function JoueLaLigne(ByVal MatchN As Integer, ByVal frm As Object, ByVal frmRep As Object, ByVal TbInd(,) As Integer, ByVal iColPerdant As Integer) As Boolean
        Dim ii As Integer = MatchN - 1
        NomduRouge = RenvoieCtrl(TbInd(ii, 0), frm).Text
        NomDuBlanc = RenvoieCtrl(TbInd(ii, 1), frm).Text
        NumMatch = CStr(MatchN)
        PrépareLesSuivants(ii, frm, TbInd)

        If Trim(NomduRouge) = "" Or Trim(NomDuBlanc) = "" Then
            NomDuVainqueur = RenvoieCtrl(TbInd(ii, 2), frm).Text
            NomDuPerdant = If(iColPerdant > 0 AndAlso TbInd(ii, iColPerdant) <> 0, RenvoieCtrl(TbInd(ii, iColPerdant), frmRep).Text, "")
            Return False
        End If
        LanceMatchSimple()
        If MatchAnnulé Then
            MatchAnnulé = False
            NomDuVainqueur = RenvoieCtrl(TbInd(ii, 2), frm).Text
            NomDuPerdant = If(iColPerdant > 0 AndAlso TbInd(ii, iColPerdant) <> 0, RenvoieCtrl(TbInd(ii, iColPerdant), frmRep).Text, "")
            Return False
        End If

        ' Winner box, then "winner points / loser points" in the score box.
        RenvoieCtrl(TbInd(ii, 2), frm).Text = NomDuVainqueur
        RenvoieCtrl(TbInd(ii, 3), frm).Text = PointsDuVainqueur & " / " & PointsDuPerdant
        Return True
    End Function

    ''' <summary>
    ''' Bout of the 8 to 64 sheets (tables of 5 columns: red, white, winner, score, loser box).
    ''' The sheet itself copies the winner and the loser where its own layout wants them.
    ''' </summary>
    Sub LanceMatchINT(ByVal MatchN As Integer, ByRef frm As Object, ByVal TbInd(,) As Integer)
        If JoueLaLigne(MatchN, frm, frm, TbInd, If(UBound(TbInd, 2) >= 4, 4, 0)) Then SauvegardeDuFichierChp()
    End Sub

    ''' <summary>
    ''' Bout with a repechage table of 5 columns: the loser goes into box TbInd(row, 4) of frmRep
    ''' (none when 0). The sheets call it at load for the bouts that hold a bye.
    ''' </summary>
    Sub LanceMatchRINo(ByVal MatchN As Integer, ByRef frm As Object, ByVal frmRep As Object, ByVal TbInd(,) As Integer)
        If Not JoueLaLigne(MatchN, frm, frmRep, TbInd, 4) Then Exit Sub
        If TbInd(MatchN - 1, 4) <> 0 Then RenvoieCtrl(TbInd(MatchN - 1, 4), frmRep).Text = NomDuPerdant
        SauvegardeDuFichierChp()
    End Sub

    ''' <summary>
    ''' Bout of the double and simple repechage sheets (tables of 4 columns). With Repêch, the
    ''' bout is in round R, R being the last of p1 to p5 that is not 0: its loser goes into box pR
    ''' of frmRep, and the competitors that the winner beat in rounds 1 to R - 1 go into boxes p1
    ''' to pR-1 (0: not taken). E.g. a quarter-final of 64 with 1, 2, 10, 18: the winner's
    ''' victims of the rounds of 64, 32 and 16 in boxes 1, 2 and 10, the loser in box 18.
    ''' </summary>
    Sub LanceMatchNo(ByVal MatchN As Integer, ByRef frm As Object, ByVal frmRep As Object, ByVal TbInd(,) As Integer,
                     ByVal Repêch As Boolean, ByVal p1 As Integer, ByVal p2 As Integer, ByVal p3 As Integer, ByVal p4 As Integer, ByVal p5 As Integer)
        Dim p() As Integer = {0, p1, p2, p3, p4, p5}
        Dim Tour, k, r, Case1 As Integer

        If Not JoueLaLigne(MatchN, frm, frmRep, TbInd, 0) Then Exit Sub

        If Repêch Then
            For k = 1 To 5
                If p(k) <> 0 Then Tour = k
            Next
            If Tour > 0 Then RenvoieCtrl(p(Tour), frmRep).Text = NomDuPerdant
            ' Back through the winner's earlier bouts: the row whose winner box is the box he
            ' came from.
            Case1 = If(RenvoieCtrl(TbInd(MatchN - 1, 0), frm).Text = NomDuVainqueur, TbInd(MatchN - 1, 0), TbInd(MatchN - 1, 1))
            For k = Tour - 1 To 1 Step -1
                For r = 0 To MatchN - 2
                    If TbInd(r, 2) = Case1 Then Exit For
                Next
                If r > MatchN - 2 Then Exit For
                Dim Rouge As String = RenvoieCtrl(TbInd(r, 0), frm).Text
                Dim Blanc As String = RenvoieCtrl(TbInd(r, 1), frm).Text
                If Rouge = NomDuVainqueur Then
                    If p(k) <> 0 Then RenvoieCtrl(p(k), frmRep).Text = Blanc
                    Case1 = TbInd(r, 0)
                Else
                    If p(k) <> 0 Then RenvoieCtrl(p(k), frmRep).Text = Rouge
                    Case1 = TbInd(r, 1)
                End If
            Next
        End If
        SauvegardeDuFichierChp()
    End Sub

    ''' <summary>
    ''' Pool bout: row = red box, white box, red's and white's result cells, red's and white's
    ''' points cells. The winner's cell gets "1", the loser's "0".
    ''' </summary>
    Sub LanceMatchPoule(ByVal MatchN As Integer, ByRef frm As Object, ByVal TbInd(,) As Integer)
        Dim ii As Integer = MatchN - 1
        NomduRouge = RenvoieCtrl(TbInd(ii, 0), frm).Text
        NomDuBlanc = RenvoieCtrl(TbInd(ii, 1), frm).Text
        NumMatch = CStr(MatchN)
        PrépareLesSuivants(ii, frm, TbInd)
        NomDuVainqueur = ""
        If Trim(NomduRouge) = "" Or Trim(NomDuBlanc) = "" Then Exit Sub
        LanceMatchSimple()
        If MatchAnnulé Then
            MatchAnnulé = False
            NomDuVainqueur = ""
            Exit Sub
        End If
        Select Case NomDuVainqueur
            Case NomduRouge
                RenvoieCtrl(TbInd(ii, 2), frm).Text = "1"
                RenvoieCtrl(TbInd(ii, 3), frm).Text = "0"
                RenvoieCtrl(TbInd(ii, 4), frm).Text = PointsDuVainqueur
                RenvoieCtrl(TbInd(ii, 5), frm).Text = PointsDuPerdant
            Case NomDuBlanc
                RenvoieCtrl(TbInd(ii, 2), frm).Text = "0"
                RenvoieCtrl(TbInd(ii, 3), frm).Text = "1"
                RenvoieCtrl(TbInd(ii, 4), frm).Text = PointsDuPerdant
                RenvoieCtrl(TbInd(ii, 5), frm).Text = PointsDuVainqueur
        End Select
    End Sub

    ''' <summary>
    ''' Saves the .chp after a bout: the box texts of the open sheet are kept in gTab by the
    ''' sheet's own save, so only the file is written here.
    ''' </summary>
    Sub SauvegardeDuFichierChp()
        SavegTabDnsFich()
    End Sub

    ''' <summary>
    ''' Nom1 is the winner of the bout Nom2 against Nom3: returns the other one of the pair, the
    ''' loser.
    ''' </summary>
    Function renvoieIntru(ByVal Nom1 As String, ByVal Nom2 As String, ByVal Nom3 As String) As String
        If Nom1 = Nom2 Then Return Nom3
        Return Nom2
    End Function

    ''' <summary>
    ''' The score box of bout j + 1 as ImprR finds it: on the repechage form for the bouts that
    ''' the repechage sheets hold, on the sheet otherwise.
    ''' </summary>
    Private Function CtrlScoreDuCombat(ByVal Frm As Object, ByVal tab(,) As Integer, ByVal FrmRep As Object, ByVal tabRep(,) As Integer, ByVal j As Integer) As Control
        Dim SurRep As Boolean
        Select Case Frm.name
            Case "Form64RI"
                Select Case j + 1
                    Case 33 To 48, 65 To 80, 89 To 96, 101 To 112, 115 To 122
                        SurRep = True
                End Select
            Case "Form32RI"
                Select Case j + 1
                    Case 25 To 32, 37 To 44, 47 To 58
                        SurRep = True
                End Select
            Case "Form64DRF"
                Select Case j + 1
                    Case 61 To 74, 77, 78
                        SurRep = True
                End Select
            Case "Form64SRF"
                Select Case j + 1
                    Case 63 To 70
                        SurRep = True
                End Select
        End Select
        If SurRep Then Return RenvoieCtrl(tabRep(j, 3), FrmRep)
        Return RenvoieCtrl(tab(j, 3), Frm)
    End Function

    ''' <summary>
    ''' After a print (ImprR) has written the points into the score boxes: puts back each bout's
    ''' score from TabTemp, the copy of the results taken before the print, and the results too.
    ''' </summary>
    Sub RestorePanel(ByRef Frm As Object, ByVal tab(,) As Integer, ByVal TabTemp(,) As String, ByVal TabResults(,) As String, ByRef FrmRep As Object, ByVal tabRep(,) As Integer)
        Dim i, j As Integer
        Dim Ctrl As Control
        For i = 0 To Math.Min(UBound(TabTemp, 1), UBound(TabResults, 1))
            For j = 0 To Math.Min(UBound(TabTemp, 2), UBound(TabResults, 2))
                TabResults(i, j) = TabTemp(i, j)
            Next
        Next
        For i = 0 To Math.Min(UBound(TabTemp, 1), UBound(tab, 1))
            If UBound(tab, 2) < 3 Or UBound(TabTemp, 2) < 3 Then Exit For
            Ctrl = CtrlScoreDuCombat(Frm, tab, FrmRep, tabRep, i)
            If Ctrl IsNot Nothing And TabTemp(i, 0) & TabTemp(i, 1) <> "" Then Ctrl.Text = TabTemp(i, 3)
        Next
    End Sub

End Module
