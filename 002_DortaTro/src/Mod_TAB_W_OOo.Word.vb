''' <summary>
''' The Word side of the bracket documents (MonDoc, opened by AfficheTABWORD and
''' AfficheTABWORDbis): writing a name, with or without its flag, into a text shape of the
''' template, and the parts of an entry ("NAME-FRA-LIGUE-CLUB") that the documents show.
''' </summary>
Partial Module Mod_TAB_W_OOo

    ''' <summary>The country of an entry: "DUPONT-fra-IDF" gives "FRA", no country "".</summary>
    Public Function Renvoie_EXT(ByVal Entrée As String) As String
        Return str_Ext_Dans_Name(Trim(Entrée))
    End Function

    ''' <summary>The name of an entry without its provenance: "DUPONT Jean-FRA-IDF" gives "DUPONT Jean".</summary>
    Public Function Nom_Combattant_sans_provenance(ByVal Entrée As String) As String
        If Entrée Is Nothing Then Return ""
        Return Trim(Split(Entrée, "-")(0))
    End Function

    ''' <summary>
    ''' Writes strCH into the text shape named NomShape of MonDoc; a name that no shape has is left
    ''' alone.
    ''' </summary>
    Public Sub Ecrit_Dans_strTBox_strCH(ByVal NomShape As String, ByVal strCH As String)
        If NomShape Is Nothing OrElse NomShape = "" Then Exit Sub
        For Each shp As Word.Shape In MonDoc.Shapes
            If shp.Name = NomShape Then shp.TextFrame.TextRange.Text = strCH : Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' A name of the first column in its shape, after a space, then its flag (IM, a file of
    ''' Resources) when it has one. Haut and Larg are the flag's size in points.
    ''' </summary>
    Public Sub Insère_IMage_Et_TEXte_Dans_Première_Colonne(ByVal IM As String, ByVal TEX As String, ByVal NomShape As String, ByVal Haut As Integer, ByVal Larg As Integer)
        If IM Is Nothing Then
            Ecrit_Dans_strTBox_strCH(NomShape, TEX)
            Exit Sub
        End If
        Ecrit_Dans_strTBox_strCH(NomShape, " " & TEX)
        For Each shp As Word.Shape In MonDoc.Shapes
            If shp.Name = NomShape Then shp.TextFrame.TextRange.InlineShapes.AddPicture(IM, False, True)
        Next
    End Sub

    ''' <summary>A name of the podium in its shape, with its flag, as in the first column.</summary>
    Public Sub Insère_IMage_Et_TEXte_Dans_Podium(ByVal IM As String, ByVal TEX As String, ByVal NomShape As String, ByVal Haut As Integer, ByVal Larg As Integer)
        Insère_IMage_Et_TEXte_Dans_Première_Colonne(IM, TEX, NomShape, Haut, Larg)
    End Sub

    ''' <summary>As Ecrit_Dans_strTBox_strCH, the shape found by the id it holds ("id25").</summary>
    Public Sub Ecrit_Dans_strTBox_strCH_BIS(ByVal sId As String, ByVal strCH As String)
        Ecrit_Dans_strTBox_strCH(Renvoie_Name_à_partir_de_sId(sId), strCH)
    End Sub

    Public Sub Insère_IMage_Et_TEXte_Dans_Première_Colonne_BIS(ByVal IM As String, ByVal TEX As String, ByVal sId As String, ByVal Haut As Integer, ByVal Larg As Integer)
        Insère_IMage_Et_TEXte_Dans_Première_Colonne(IM, TEX, Renvoie_Name_à_partir_de_sId(sId), Haut, Larg)
    End Sub

    Public Sub Insère_IMage_Et_TEXte_Dans_Podium_BIS(ByVal IM As String, ByVal TEX As String, ByVal sId As String, ByVal Haut As Integer, ByVal Larg As Integer)
        Insère_IMage_Et_TEXte_Dans_Podium(IM, TEX, Renvoie_Name_à_partir_de_sId(sId), Haut, Larg)
    End Sub

    ''' <summary>True when the application's automation object can be created (Word: "Word.Application").</summary>
    Public Function isInstalled(ByVal Appli As ModInit.MSApplications) As Boolean
        Try
            Return CreateObject(If(Appli = ModInit.MSApplications.WORD, "Word.Application", "Excel.Application")) IsNot Nothing
        Catch
            Return False
        End Try
    End Function
End Module
