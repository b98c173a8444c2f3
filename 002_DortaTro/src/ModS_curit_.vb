Module ModSécurité
    ' Protection par mot de passe des différentes composantes de l'application DUO/FIGHTING/JUDO/NEWAZA
    Public login, logHexa As String
    Public strSecuriBaseHexaDUO, sérieDUO As String
    Public strSecuriBaseHexaFIGHTING, sérieFIGHTING As String
    Public strSecuriBaseHexaJUDO, sérieJUDO As String
    Public strSecuriBaseHexaNEWAZA, sérieNEWAZA As String
    Public ModeEssai As Boolean = False
    Public NouvelUtilisateur As Boolean = False
    Public EntréePermise As Boolean = False
    Public DroitDuo As Boolean = False
    Public DroitFighting As Boolean = False
    Public DroitJudo As Boolean = False
    Public DroitNewaza As Boolean = False
    Function strVracToHexa(ByVal Mystr As String) As String
        Dim CptnomHexa As Integer
        Dim lenNom, cptNom As Integer
        Dim tablet() As Char
        Dim ChnomHexa() As String
        ' lit chaque caratère et modulo 16 puis on le transforme en hexa
        lenNom = Len(Mystr)
        tablet = Mystr.ToCharArray   ' charge le mot de passe ds le tableau
        ReDim ChnomHexa(0 To lenNom - 1)
        strVracToHexa = ""  ' initialise le mot de cryptage
        ' crée le tableau de char au format hexa
        For cptNom = 0 To lenNom - 1
            ChnomHexa(cptNom) = Hex((Asc(tablet(cptNom))) Mod 16)
        Next cptNom
        ' reconstruction du nom a partir du chnomhexa ordonné dans le bon sens
        For CptnomHexa = 0 To lenNom - 1
            strVracToHexa = strVracToHexa + ChnomHexa(CptnomHexa)
        Next CptnomHexa
    End Function
    Function NomSecuFormat9(ByVal chNom As String) As String
        NomSecuFormat9 = Mid(chNom, 1, 8) + Mid(chNom, Len(chNom), 1)
        Return NomSecuFormat9
    End Function
End Module
