''' <summary>
''' Pool sheets: totals, places and the ranking of a pool, the draw of each pool of a table of
''' pools (gTab(9) / strCodeDuTableauDePoulesEnCours gives the size of each pool, e.g. "45"), and
''' the match sheets kept for each bout of a table of pools.
''' </summary>
Module ModPoules

    ''' <summary>
    ''' Rows of the ranking of a pool of 3 or 4: name, victories, number of "FI" (full ippon) and
    ''' points. TabDécisionPouleDe3Bis is the second pool of 3 of Form2x3.
    ''' </summary>
    Public TabDécisionPouleDe3(2, 3) As String
    Public TabDécisionPouleDe3Bis(2, 3) As String
    Public TabDécisionPouleDe4(3, 3) As String

    ' ---------------------------------------------------------------- Numbers

    ''' <summary>
    ''' The value of a box, 0 when it is empty or not a number.
    ''' </summary>
    Function IntNz(ByVal ch As String) As Long
        If Trim(ch & "") = "" Then Return 0
        Return CLng(Val(ch))
    End Function

    ''' <summary>
    ''' The digits of a score ("%" of the toggled boxes and separators dropped), "0" when none.
    ''' </summary>
    Function FormateLong(ByVal ch As String) As String
        Dim C As String = SeulsLesChiffres(ch & "")
        If C = "" Then Return "0"
        Return C
    End Function

    ''' <summary>
    ''' Pads a number with 0 in front: to 6 characters, or to 8 when it is longer than 6.
    ''' </summary>
    Function Complète_à_8_ou_6_cars_avec_des_0_devant(ByVal ch As String) As String
        If Len(ch) > 6 Then Return Right(New String("0"c, 8) & ch, Math.Max(8, Len(ch)))
        Return Right(New String("0"c, 6) & ch, 6)
    End Function

    ''' <summary>
    ''' Sum of the first n boxes given (c1 to c6, 0 for none): the victories or the points of one
    ''' competitor against the n others of his pool.
    ''' </summary>
    Function CalcS(ByVal frm As Object, ByVal n As Integer, ByVal c1 As Integer, ByVal c2 As Integer, ByVal c3 As Integer, ByVal c4 As Integer, ByVal c5 As Integer, ByVal c6 As Integer) As String
        Dim Cases() As Integer = {c1, c2, c3, c4, c5, c6}
        Dim Somme As Double = 0
        Dim i As Integer
        For i = 0 To Math.Min(n, 6) - 1
            If Cases(i) <> 0 Then
                Dim Ctrl As Control = RenvoieCtrl(Cases(i), frm)
                If Ctrl IsNot Nothing Then Somme += Val(Ctrl.Text)
            End If
        Next
        Return CStr(Somme)
    End Function

    ''' <summary>
    ''' Places of the n competitors from the values of boxes c1 to cn, highest first: one character
    ''' a competitor, e.g. "213". Equal values share the better place.
    ''' </summary>
    Function Place(ByVal frm As Object, ByVal n As Integer, ByVal c1 As Integer, ByVal c2 As Integer, ByVal c3 As Integer, ByVal c4 As Integer, ByVal c5 As Integer, ByVal c6 As Integer) As String
        Dim Cases() As Integer = {c1, c2, c3, c4, c5, c6}
        Dim Valeurs(n - 1) As Double
        Dim i, j, Rang As Integer
        Dim Res As String = ""
        For i = 0 To n - 1
            Valeurs(i) = Val(RenvoieCtrl(Cases(i), frm).Text)
        Next
        For i = 0 To n - 1
            Rang = 1
            For j = 0 To n - 1
                If Valeurs(j) > Valeurs(i) Then Rang += 1
            Next
            Res &= CStr(Rang)
        Next
        Return Res
    End Function

    ''' <summary>
    ''' A place given to more than one competitor becomes "0" (not ranked): "1223" gives "1003".
    ''' </summary>
    Function Met0auxDoublés(ByVal Pl As String) As String
        Dim Res As String = ""
        Dim i As Integer
        For i = 1 To Len(Pl)
            Dim C As String = Mid(Pl, i, 1)
            If Len(Pl) - Len(Replace(Pl, C, "")) > 1 Then C = "0"
            Res &= C
        Next
        Return Res
    End Function

    ' ---------------------------------------------------------------- Ranking of a pool

    ''' <summary>
    ''' Number of gTab slots from x to y whose score holds "FI" (a full ippon).
    ''' </summary>
    Function NbDeFullIpponDansGTabDeXàY(ByVal x As Integer, ByVal y As Integer) As String
        Dim i, n As Integer
        For i = x To y
            If InStr(gTab(i) & "", "FI") <> 0 Then n += 1
        Next
        Return CStr(n)
    End Function

    ''' <summary>
    ''' True when row a of the ranking goes before row b: more victories, then more full ippons,
    ''' then more points.
    ''' </summary>
    Private Function DevantDans(ByVal Tb(,) As String, ByVal a As Integer, ByVal b As Integer) As Boolean
        Dim k As Integer
        For k = 1 To 3
            If Val(Tb(a, k)) > Val(Tb(b, k)) Then Return True
            If Val(Tb(a, k)) < Val(Tb(b, k)) Then Return False
        Next
        Return False
    End Function

    ''' <summary>
    ''' Sorts the rows of the ranking, decreasing on victories, then full ippons, then points.
    ''' </summary>
    Sub TrieTabDécisionPouleParNbDeVictoires(ByVal Tb(,) As String)
        Dim i, j, k As Integer
        For i = 1 To UBound(Tb, 1)
            j = i
            While j > 0 AndAlso DevantDans(Tb, j, j - 1)
                For k = 0 To UBound(Tb, 2)
                    Dim T As String = Tb(j, k)
                    Tb(j, k) = Tb(j - 1, k)
                    Tb(j - 1, k) = T
                Next
                j -= 1
            End While
        Next
    End Sub

    ' The bout rows and the sheet of the pool last scanned (ScanPourX runs at each pool sheet's
    ' load and after its bouts): a pool of a table of pools keeps its bouts on its sheet, its
    ' pool string (404 on) and its match sheets (454 to 694), not in the results from 801.
    Private RencontresDeLaPoule(,) As Integer, FeuilleDeLaPoule As Object

    ''' <summary>
    ''' The winner of the bout between two names, from the results kept in gTab (801 on, a bout
    ''' a row: red, white, then "1" / "0" for the pools or the winner's name), else from the
    ''' bouts of the pool sheet last scanned. "" when they did not meet. Every slot is tried as
    ''' the start of a row, whatever the width of the rows.
    ''' </summary>
    Function VainqueurEntre(ByVal Nom1 As String, ByVal Nom2 As String) As String
        Dim i As Integer
        For i = RESULTSdeb To RESULTSfin - 4
            Dim R As String = Trim(gTab(i) & ""), B As String = Trim(gTab(i + 1) & "")
            If (R = Nom1 And B = Nom2) Or (R = Nom2 And B = Nom1) Then
                Select Case True
                    Case Trim(gTab(i + 2) & "") = "1" : Return R
                    Case Trim(gTab(i + 3) & "") = "1" : Return B
                    Case Trim(gTab(i + 2) & "") = R, Trim(gTab(i + 2) & "") = B : Return Trim(gTab(i + 2))
                End Select
            End If
        Next
        If FeuilleDeLaPoule Is Nothing Then Return ""
        For i = 0 To UBound(RencontresDeLaPoule, 1)
            Dim C(3) As String
            For k = 0 To 3
                C(k) = Trim(RenvoieCtrl(RencontresDeLaPoule(i, k), FeuilleDeLaPoule)?.Text)
            Next
            If (C(0) = Nom1 And C(1) = Nom2) Or (C(0) = Nom2 And C(1) = Nom1) Then
                If C(2) = "1" Then Return C(0)
                If C(3) = "1" Then Return C(1)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Between two competitors level on victories, the winner of their bout gets one victory
    ''' more; the ranking is then sorted again. The victories are counted in halves here, so
    ''' that this one never puts him above a competitor who had more.
    ''' </summary>
    Sub Met1VictDePlusAuVainqDeMemeNiveau(ByVal Tb(,) As String)
        Dim i As Integer
        Dim Niveau(UBound(Tb, 1)) As Double
        For i = 0 To UBound(Tb, 1)
            Niveau(i) = Val(Tb(i, 1))
            Tb(i, 1) = CStr(2 * Niveau(i))
        Next
        For i = 0 To UBound(Tb, 1) - 1
            If Trim(Tb(i, 0) & "") <> "" And Trim(Tb(i + 1, 0) & "") <> "" And Niveau(i) = Niveau(i + 1) Then
                Dim V As String = VainqueurEntre(Trim(Tb(i, 0)), Trim(Tb(i + 1, 0)))
                If V = Trim(Tb(i, 0)) Then
                    Tb(i, 1) = CStr(Val(Tb(i, 1)) + 1)
                ElseIf V = Trim(Tb(i + 1, 0)) Then
                    Tb(i + 1, 1) = CStr(Val(Tb(i + 1, 1)) + 1)
                End If
            End If
        Next
        TrieTabDécisionPouleParNbDeVictoires(Tb)
    End Sub

    ''' <summary>
    ''' Place of a competitor in the sorted ranking: 1 + the rows before him; rows level on
    ''' victories, full ippons and points share the place.
    ''' </summary>
    Function chPlaceDuNom(ByVal Tb(,) As String, ByVal Nom As String) As String
        Dim i, j As Integer
        For i = 0 To UBound(Tb, 1)
            If Tb(i, 0) = Nom Then
                Dim Rang As Integer = 1
                For j = 0 To UBound(Tb, 1)
                    If DevantDans(Tb, j, i) Then Rang += 1
                Next
                Return CStr(Rang)
            End If
        Next
        Return "0"
    End Function

    ''' <summary>
    ''' The name that leaves the pool at a place: "nc" for an empty box, a bye or an absent one.
    ''' </summary>
    Function SortieDePoule(ByVal Nom As String) As String
        If Not EstUnCombattant(Nom) Then Return "nc"
        Return Trim(Nom)
    End Function

    ''' <summary>
    ''' Bouts of the pool with an absent competitor ("XXXXX" or the dash placeholder) against a
    ''' present one: the present one wins ("1" / "0"), with "xxxxx" as points, as a bout with a bye
    ''' does; nothing when both are absent or the bout holds a result.
    ''' </summary>
    Sub ScanPourX(ByVal TbInd(,) As Integer, ByVal frm As Object)
        Dim i, k As Integer
        RencontresDeLaPoule = TbInd : FeuilleDeLaPoule = frm
        For i = 0 To UBound(TbInd, 1)
            Dim R As String = RenvoieCtrl(TbInd(i, 0), frm).Text
            Dim B As String = RenvoieCtrl(TbInd(i, 1), frm).Text
            If Trim(R) = "" Or Trim(B) = "" Then Continue For
            If EstUnCombattant(R) = EstUnCombattant(B) Then Continue For
            If Trim(RenvoieCtrl(TbInd(i, 2), frm).Text & RenvoieCtrl(TbInd(i, 3), frm).Text) <> "" Then Continue For
            k = If(EstUnCombattant(R), 0, 1)
            RenvoieCtrl(TbInd(i, 2 + k), frm).Text = "1"
            RenvoieCtrl(TbInd(i, 3 - k), frm).Text = "0"
            RenvoieCtrl(TbInd(i, 4 + k), frm).Text = "xxxxx"
            RenvoieCtrl(TbInd(i, 5 - k), frm).Text = "xxxxx"
        Next
    End Sub

    ''' <summary>
    ''' The rules of the international federation show red as black and black as blue: every
    ''' box of the pool changes its text colour so.
    ''' </summary>
    Sub PasseTexteCasesDePoule_tb_Coul_Rouge_versNoir_et_Noir_versBleu(ByVal frm As Object)
        Dim Ctrl As Control
        For Each Ctrl In frm.Controls
            If TypeOf Ctrl Is TextBox Then
                If Ctrl.ForeColor.ToArgb = Color.Red.ToArgb Then
                    Ctrl.ForeColor = Color.Black
                ElseIf Ctrl.ForeColor.ToArgb = Color.Black.ToArgb Or Ctrl.ForeColor = SystemColors.WindowText Then
                    Ctrl.ForeColor = Color.Blue
                End If
            End If
        Next
    End Sub

    ' ---------------------------------------------------------------- Table of pools

    ''' <summary>
    ''' First draw slot of pool n: the pools follow each other from slot 74, each of the size its
    ''' digit of the table code gives.
    ''' </summary>
    Function intDébutDePouleN(ByVal n As Integer) As Integer
        Dim i As Integer
        Dim Début As Integer = 74
        For i = 1 To n - 1
            Début += CInt(Val(Mid(strCodeDuTableauDePoulesEnCours, i, 1)))
        Next
        Return Début
    End Function

    ''' <summary>
    ''' First draw slot of the pool being played (int_num_de_Poule_en_cours); 74 outside a table
    ''' of pools.
    ''' </summary>
    Function intINDtirage() As Integer
        If int_num_de_Poule_en_cours < 1 Or Len(strCodeDuTableauDePoulesEnCours) = 0 Then Return 74
        Return intDébutDePouleN(int_num_de_Poule_en_cours)
    End Function

    ''' <summary>
    ''' The draw of pool n, from index 1 (index 0 empty).
    ''' </summary>
    Function arrayTabTirageDePouleN(ByVal n As Integer) As String()
        Dim Taille As Integer = CInt(Val(Mid(strCodeDuTableauDePoulesEnCours, n, 1)))
        Dim Tb(Math.Max(Taille, 6)) As String
        Dim i As Integer
        For i = 0 To UBound(Tb)
            Tb(i) = ""
        Next
        For i = 1 To Taille
            Tb(i) = gTab(intDébutDePouleN(n) + i - 1) & ""
        Next
        Return Tb
    End Function

    ''' <summary>
    ''' The draw of pool n, one name a line, for the tooltip of its button.
    ''' </summary>
    Function strToolTipstiragePouleN(ByVal n As Integer) As String
        Dim Tb() As String = arrayTabTirageDePouleN(n)
        Dim Res As String = ""
        Dim i As Integer
        For i = 1 To UBound(Tb)
            If Trim(Tb(i)) <> "" Then Res &= If(Res = "", "", vbCr) & Trim(Tb(i))
        Next
        Return Res
    End Function

    ''' <summary>
    ''' The fields of a saved pool (gTab(404 + n) split on "@"), trimmed and completed with empty
    ''' fields to the 97 of a saved pool, so a pool not played yet reads as empty fields.
    ''' </summary>
    Function TabFormaté(ByVal Tb() As String) As String()
        Dim Res(Math.Max(UBound(Tb), 96)) As String
        Dim i As Integer
        For i = 0 To UBound(Res)
            If i <= UBound(Tb) Then Res(i) = Trim(Tb(i) & "") Else Res(i) = ""
        Next
        Return Res
    End Function

    ''' <summary>
    ''' The short name of the table of pools, as the pool sheets show it in their title: the
    ''' option text without its count of bouts.
    ''' </summary>
    Function LibelléCourt() As String
        Dim L As String = LibelléOptionTabDePoules(strCodeDuTableauDePoulesEnCours, "0")
        If InStr(L, "(") > 1 Then L = Mid(L, 1, InStr(L, "(") - 1)
        Return Trim(L)
    End Function

    ''' <summary>
    ''' A place label written "1-" becomes "-1" and the other way round.
    ''' </summary>
    Function strInvTiretChiffre(ByVal ch As String) As String
        Dim T As String = Trim(ch & "")
        If T.EndsWith("-") Then Return "-" & Left(T, Len(T) - 1)
        If T.StartsWith("-") Then Return Mid(T, 2) & "-"
        Return T
    End Function

    ''' <summary>
    ''' The grade points (RGC) of the whole table of pools: ModOptions.ImprRTabDePoules.
    ''' </summary>
    Sub ImprPtsRGC_TabDePoules()
        ImprRTabDePoules()
    End Sub

    ' ---------------------------------------------------------------- Match sheets

    ''' <summary>
    ''' In a table of pools the scoreboards keep the sheet of the bout being played in gTab(1601)
    ''' (MATCHESdeb); each bout keeps its own in the match sheet ranges of Moduletestparam: bout m
    ''' of pool p at F_MATCHES_POULES_DE_TABfdeb + 15 (p - 1) + m - 1, bout m of the final table at
    ''' F_MATCHES_TAB_DE_POULESdeb + m - 1.
    ''' </summary>
    Const TamponFeuille As Integer = MATCHESdeb

    Private Function SlotFeuillePoule(ByVal p As Integer, ByVal m As Integer) As Integer
        Return F_MATCHES_POULES_DE_TABfdeb + 15 * (p - 1) + m - 1
    End Function

    Sub RemetFeuilledeMatche_noPoule_noMatch_DansTampon(ByVal p As Integer, ByVal m As Integer)
        gTab(TamponFeuille) = gTab(SlotFeuillePoule(p, m))
    End Sub

    Sub SaveFeuilleDeMatchePOULE_DE_TAB_noPoule_noMatch(ByVal p As Integer, ByVal m As Integer)
        gTab(SlotFeuillePoule(p, m)) = gTab(TamponFeuille)
    End Sub

    Sub RemetFeuilleDeMatchTABFINAL_noMatch_DansTampon(ByVal m As Integer)
        gTab(TamponFeuille) = gTab(F_MATCHES_TAB_DE_POULESdeb + m - 1)
    End Sub

    Sub SaveFeuilleDeMatchDeTABFINAL_noMatch(ByVal m As Integer)
        gTab(F_MATCHES_TAB_DE_POULESdeb + m - 1) = gTab(TamponFeuille)
    End Sub

End Module
