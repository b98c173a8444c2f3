' The scoreboards' part of ModInit: the names that the match forms read as ModInit.X (the bout's
' ticket, the flag of a country code, the clock texts and the end-of-time sound).
Partial Module ModInit

    'ticket du combat en cours : champs séparés par "$" puis temps et lettre de chaque action
    Public chTicketTestRetB As String = ""
    'code pays lu dans le nom "nom-pays" et son découpage
    Public codP As String = ""
    Public tbav() As String

    'mode équipe (options Fighting et Ne-waza), lu sous MonRegistre ("Equipe") au premier usage
    Private mb_Equipe As Boolean?
    Public Property b_Equipe As Boolean
        Get
            If Not mb_Equipe.HasValue Then mb_Equipe = (CStr(My.Computer.Registry.GetValue(MonRegistre, "Equipe", "N")) = "O")
            Return mb_Equipe.Value
        End Get
        Set(ByVal value As Boolean)
            mb_Equipe = value
        End Set
    End Property

    ''' <summary>
    ''' Flag of a country code ("FRA"), the image of that name in the program's resources. Without
    ''' a flag the image is 100 pixels wide, which the callers take as "no flag" and hide.
    ''' </summary>
    Public Function imgFlag(ByVal code As String) As Image
        Dim img As Object = Nothing
        If Trim(code) <> "" Then img = My.Resources.ResourceManager.GetObject(UCase(Trim(code)), My.Resources.Culture)
        If TypeOf img Is Image Then Return CType(img, Image)
        Return New Bitmap(100, 60)
    End Function

    ''' <summary>
    ''' Seconds to the clocks' "m:ss" text: 180 gives "3:00", 5 gives "0:05". A negative count shows
    ''' "0:00".
    ''' </summary>
    Public Function intSStoMSSch(ByVal secondes As Integer) As String
        If secondes < 0 Then secondes = 0
        Return CStr(secondes \ 60) & ":" & Format(secondes Mod 60, "00")
    End Function

    ''' <summary>
    ''' End of the main time: the scoreboards paint the clock first, then call this sound.
    ''' </summary>
    Public Sub SonFinTemps()
        JoueSon("SonFinTemps")
    End Sub

End Module
