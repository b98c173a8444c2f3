' Options kept under MonRegistre that the scoreboards read (team categories, Fighting scoreboard,
' Ne-waza team mode and colours) and the call file (.prp) that the call screen writes for the
' call-room Terminal.
Module ModSaveOptsAndFils

    'mode équipe choisi dans les options Fighting
    Public b_Equipe_Fight As Boolean

    'options lues sous MonRegistre au premier usage, puis tenues comme les dialogues d'options les règlent
    Private mScoreboardFigth As String
    Private mb_Equipe_NW, mCombattantNeWazaBleu As Boolean?

    ''' <summary>
    ''' Fighting scoreboard chosen in the options: "FR" (FormMatchFighting1024) or "EU"
    ''' (FormMatchFightingBIS, the one for teams).
    ''' </summary>
    Public Property ScoreboardFigth As String
        Get
            If mScoreboardFigth Is Nothing Then mScoreboardFigth = CStr(My.Computer.Registry.GetValue(MonRegistre, "ScoreboardFigth", "EU"))
            If mScoreboardFigth Is Nothing Then mScoreboardFigth = "EU"
            Return mScoreboardFigth
        End Get
        Set(ByVal value As String)
            mScoreboardFigth = value
        End Set
    End Property

    ''' <summary>
    ''' Ne-waza team mode ("Equipe_NW" = "O").
    ''' </summary>
    Public Property b_Equipe_NW As Boolean
        Get
            If Not mb_Equipe_NW.HasValue Then mb_Equipe_NW = (CStr(My.Computer.Registry.GetValue(MonRegistre, "Equipe_NW", "N")) = "O")
            Return mb_Equipe_NW.Value
        End Get
        Set(ByVal value As Boolean)
            mb_Equipe_NW = value
        End Set
    End Property

    ''' <summary>
    ''' The second Ne-waza fighter wears blue ("CombattantNeWazaBleu" = "bleu"), else white.
    ''' </summary>
    Public Property CombattantNeWazaBleu As Boolean
        Get
            If Not mCombattantNeWazaBleu.HasValue Then mCombattantNeWazaBleu = (CStr(My.Computer.Registry.GetValue(MonRegistre, "CombattantNeWazaBleu", "blanc")) = "bleu")
            Return mCombattantNeWazaBleu.Value
        End Get
        Set(ByVal value As Boolean)
            mCombattantNeWazaBleu = value
        End Set
    End Property

    Private TeamCats(7) As String
    ' Form_Team's designer values, kept while the registry holds none.
    Private ReadOnly TeamCatsParDéfaut() As String = {"", "F-62", "F+62", "M-62", "M-69", "M-77", "M-85", "M+85"}

    ''' <summary>
    ''' Team category of bout n (1 to 7), read once from MonRegistre ("Team_cat_n") and kept as
    ''' Form_Team sets it.
    ''' </summary>
    Private Function LitTeamCat(ByVal n As Integer) As String
        If TeamCats(n) Is Nothing Then
            TeamCats(n) = CStr(My.Computer.Registry.GetValue(MonRegistre, "Team_cat_" & n, TeamCatsParDéfaut(n)))
            If TeamCats(n) Is Nothing Then TeamCats(n) = TeamCatsParDéfaut(n)
        End If
        Return TeamCats(n)
    End Function

    Public Property Team_cat_1 As String
        Get
            Return LitTeamCat(1)
        End Get
        Set(ByVal value As String)
            TeamCats(1) = value
        End Set
    End Property
    Public Property Team_cat_2 As String
        Get
            Return LitTeamCat(2)
        End Get
        Set(ByVal value As String)
            TeamCats(2) = value
        End Set
    End Property
    Public Property Team_cat_3 As String
        Get
            Return LitTeamCat(3)
        End Get
        Set(ByVal value As String)
            TeamCats(3) = value
        End Set
    End Property
    Public Property Team_cat_4 As String
        Get
            Return LitTeamCat(4)
        End Get
        Set(ByVal value As String)
            TeamCats(4) = value
        End Set
    End Property
    Public Property Team_cat_5 As String
        Get
            Return LitTeamCat(5)
        End Get
        Set(ByVal value As String)
            TeamCats(5) = value
        End Set
    End Property
    Public Property Team_cat_6 As String
        Get
            Return LitTeamCat(6)
        End Get
        Set(ByVal value As String)
            TeamCats(6) = value
        End Set
    End Property
    Public Property Team_cat_7 As String
        Get
            Return LitTeamCat(7)
        End Get
        Set(ByVal value As String)
            TeamCats(7) = value
        End Set
    End Property

    ''' <summary>
    ''' Writes the call file that the call-room Terminal reads and then deletes: one line per slot
    ''' of Tab, the first being "category$mat". It goes beside the category file (the folder the
    ''' Terminal watches); without that folder it goes on the desktop and the user is told.
    ''' Returns the file written.
    ''' </summary>
    Public Function EnregistreSePréparent(ByVal Tab() As String) As String
        Dim Dossier As String = ""
        If Trim(gPthFichCat) <> "" Then Dossier = System.IO.Path.GetDirectoryName(gPthFichCat)
        Dim NomFich As String = System.IO.Path.GetFileNameWithoutExtension(gPthFichCat)
        If NomFich = "" Then NomFich = "DortaTro"
        Dim SurBureau As Boolean = (Dossier = "" OrElse Not System.IO.Directory.Exists(Dossier))
        If SurBureau Then Dossier = My.Computer.FileSystem.SpecialDirectories.Desktop
        Dim Fich As String = System.IO.Path.Combine(Dossier, NomFich & ".prp")
        Dim Lignes(UBound(Tab)) As String
        For i As Integer = 0 To UBound(Tab)
            If Tab(i) Is Nothing Then Lignes(i) = "" Else Lignes(i) = Tab(i)
        Next
        System.IO.File.WriteAllLines(Fich, Lignes, System.Text.Encoding.UTF8)
        If SurBureau Then MsgBox(TabLangCur(238) & vbCr & Fich)
        Return Fich
    End Function

End Module
