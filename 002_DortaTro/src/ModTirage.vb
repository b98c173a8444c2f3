''' <summary>
''' The draw: takes the competitors of a category file (slots 10 to 73, or 10 to 137 for the
''' 128 table) and places them in the table's positions (slots 74 to 137, or 138 to 265 for the
''' 128 table). Empty positions are byes, never two in one bout.
''' </summary>
Module ModTirage
    ' Full name of the category file the batch imports are writing.
    Public PathEtNomFich As String = ""

    ''' <summary>
    ''' The number of positions of the table for n competitors: 8, 16, 32, 64 or 128.
    ''' </summary>
    Public Function TailleDuTableau(ByVal n As Integer) As Integer
        Dim Taille As Integer = 8
        While Taille < n And Taille < 128
            Taille = Taille * 2
        End While
        Return Taille
    End Function

    ''' <summary>
    ''' The positions (1-based) in the order they are given out: the first position of each bout,
    ''' bouts taken so that two positions that follow in the list are as far apart in the table as
    ''' possible (top, bottom, then the quarters …), then the second positions in the same order.
    ''' The first n of the list are used, so byes are spread over the table.
    ''' </summary>
    Public Function OrdreDesPlaces(ByVal Taille As Integer) As Integer()
        Dim NbCombats As Integer = Taille \ 2
        Dim Bits As Integer = 0
        While (1 << Bits) < NbCombats
            Bits += 1
        End While
        Dim Ordre(Taille - 1) As Integer
        For k = 0 To NbCombats - 1
            ' Bit-reversed bout number: 0, half, quarter, three quarters …
            Dim r As Integer = 0
            For b = 0 To Bits - 1
                If (k >> b And 1) = 1 Then r = r Or (1 << (Bits - 1 - b))
            Next
            Ordre(k) = 2 * r + 1
            ' The second position of a bout faces the first one given out from the other end.
            Ordre(NbCombats + k) = 2 * (NbCombats - 1 - r) + 2
        Next
        Return Ordre
    End Function

    ''' <summary>
    ''' The last slot of the list of competitors: 137 for the 128 table (code "128"), else 73.
    ''' </summary>
    Public Function FinDesInscrits(ByVal TH() As String) As Integer
        If Trim(TH(3)) = "128" Then Return ENREG128fin Else Return ENREGfin
    End Function

    ' Competitors of TH from slot 10 on (empty slots skipped).
    Private Function Inscrits(ByVal TH() As String) As List(Of String)
        Dim Liste As New List(Of String)
        For i = ENREGdeb To FinDesInscrits(TH)
            If Trim(TH(i)) <> "" Then Liste.Add(Trim(TH(i)))
        Next
        Return Liste
    End Function

    ' Writes the list in the positions given by OrdreDesPlaces and fills tabTri64 to show it. With
    ' Provenances, each competitor takes, among those places still free, the one where the
    ' nearest competitor of the same provenance is met the latest (seeds have no provenance).
    Private Sub PlaceDansTH(ByRef TH() As String, ByVal Liste As List(Of String), Optional ByVal Provenances As List(Of String) = Nothing)
        Dim Taille As Integer = TailleDuTableau(Liste.Count)
        Dim Debut As Integer = If(Taille = 128, TIRAGE128deb, TIRAGEdeb)
        If UBound(TH) < gTabfin Then ReDim Preserve TH(gTabfin)
        For i = Debut To Debut + Taille - 1
            TH(i) = ""
        Next
        Array.Clear(tabTri64, 0, tabTri64.Length)
        Dim Libres As New List(Of Integer)(OrdreDesPlaces(Taille).Take(Liste.Count))
        Dim ProvDeLaPlace As New Dictionary(Of Integer, String)
        For k = 0 To Liste.Count - 1
            Dim Choix As Integer = Libres(0)
            If Provenances IsNot Nothing AndAlso Provenances(k) <> "" Then
                Dim Meilleur As Integer = -1
                For Each p In Libres
                    Dim Tour As Integer = 99
                    For Each q In ProvDeLaPlace
                        If q.Value = Provenances(k) Then Tour = Math.Min(Tour, TourDeRencontre(p, q.Key))
                    Next
                    If Tour > Meilleur Then Meilleur = Tour : Choix = p
                Next
            End If
            Libres.Remove(Choix)
            ProvDeLaPlace(Choix) = If(Provenances Is Nothing, "", Provenances(k))
            TH(Debut + Choix - 1) = Liste(k)
        Next
        For p = 1 To Taille
            tabTri64(p) = TH(Debut + p - 1)
        Next
    End Sub

    ''' <summary>
    ''' The round in which the places a and b (1-based) meet: 1 for the two places of a bout, 2 for
    ''' neighbouring bouts, and so on.
    ''' </summary>
    Public Function TourDeRencontre(ByVal a As Integer, ByVal b As Integer) As Integer
        Dim x As Integer = (a - 1) Xor (b - 1)
        Dim Tour As Integer = 0
        While x > 0
            Tour += 1 : x >>= 1
        End While
        Return Tour
    End Function

    ''' <summary>
    ''' Random draw: the competitors of TH are shuffled, then placed.
    ''' </summary>
    Public Sub TriAléatoireLot(ByRef TH() As String)
        Dim Liste As List(Of String) = Inscrits(TH)
        Dim Hasard As New Random
        For i = Liste.Count - 1 To 1 Step -1
            Dim j As Integer = Hasard.Next(i + 1)
            Dim t As String = Liste(i) : Liste(i) = Liste(j) : Liste(j) = t
        Next
        TabDesTS = Nothing
        PlaceDansTH(TH, Liste)
        strTypeDeTri = TabLangCur(275)
    End Sub

    ''' <summary>
    ''' Spread draw: the seeded competitors (marked with "*") take the first places of the order
    ''' (top, bottom, then the quarters); the others, grouped by provenance (the part after the
    ''' first "-") from the largest group down, groups of one size drawn in turn and names shuffled
    ''' inside each group, take the next ones,
    ''' so that two competitors of the same provenance meet as late as possible.
    ''' </summary>
    Public Sub TirageRépartition(ByRef TH() As String)
        Dim Liste As List(Of String) = Inscrits(TH)
        Dim Hasard As New Random
        Dim Têtes As New List(Of String)
        Dim Groupes As New Dictionary(Of String, List(Of String))
        For Each Nom In Liste
            If InStr(Nom, "*") <> 0 Then
                Têtes.Add(Replace(Nom, "*", ""))
            Else
                Dim Part() As String = Split(Nom, "-")
                Dim Prov As String = If(UBound(Part) > 0, UCase(Trim(Part(1))), "")
                If Not Groupes.ContainsKey(Prov) Then Groupes(Prov) = New List(Of String)
                Groupes(Prov).Insert(Hasard.Next(Groupes(Prov).Count + 1), Nom)
            End If
        Next
        Dim Ordonnée As New List(Of String)(Têtes)
        Dim Provs As New List(Of String)(Têtes.Select(Function(t) ""))
        For Each G In Groupes.OrderByDescending(Function(x) x.Value.Count).ThenBy(Function(x) Hasard.Next)
            Ordonnée.AddRange(G.Value)
            Provs.AddRange(G.Value.Select(Function(n) If(G.Key = "", Chr(0) & n, G.Key)))
        Next
        TabDesTS = If(Têtes.Count > 0, Têtes.ToArray, Nothing)
        PlaceDansTH(TH, Ordonnée, Provs)
        strTypeDeTri = TabLangCur(273)
    End Sub

    ''' <summary>
    ''' No draw: the competitors keep the order of the list and are placed as they come.
    ''' </summary>
    Public Sub TirageInchangé(ByRef TH() As String)
        ' Empty slots of the list stay empty positions (byes placed by hand).
        Dim Dernier As Integer = 0
        For i = ENREGdeb To FinDesInscrits(TH)
            If Trim(TH(i)) <> "" Then Dernier = i - ENREGdeb + 1
        Next
        Dim Taille As Integer = TailleDuTableau(Dernier)
        Dim Debut As Integer = If(Taille = 128, TIRAGE128deb, TIRAGEdeb)
        Array.Clear(tabTri64, 0, tabTri64.Length)
        For k = 0 To Taille - 1
            TH(Debut + k) = Trim(TH(ENREGdeb + k))
            tabTri64(k + 1) = TH(Debut + k)
        Next
        TabDesTS = Nothing
        strTypeDeTri = TabLangCur(277)
    End Sub

    ''' <summary>
    ''' The discipline code of a file made by a batch import: a header without a discipline 1 to
    ''' 4 gets the one last chosen (registry "Discipline", Judo by default).
    ''' </summary>
    Public Sub FixeCodeDisciplineJujitsuDansTH(ByRef TH() As String)
        Select Case Trim(TH(5))
            Case "1", "2", "3", "4"
            Case Else
                TH(5) = My.Computer.Registry.GetValue(MonRegistre, "Discipline", "1")
                If TH(5) Is Nothing Then TH(5) = "1"
        End Select
    End Sub
End Module
