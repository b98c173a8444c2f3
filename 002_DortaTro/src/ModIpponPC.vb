' The scoreboards' shared texts and conversions: names as the fight scoreboards show them, the
' clock texts, the result handed to the bout's timeline, and the rest time after a hikiwake.
Module ModIpponPC

    'texte court mis à la place des points d'un Full Ippon (le panel Team reste court)
    Public Const FullIpponText As String = "FI"
    'résultat "gagnant / perdant" lu par la fenêtre du ticket (FormTicketFight)
    Public ResultFight As String = ""
    'Feuille de match simple : le mini-panel sauvé n'est pas remis à l'ouverture du combat
    Public FdeMatchSimple As Boolean = False
    'temps de repos (s) donné à la minuterie après un hikiwake, 0 = temps ordinaire
    Public TempsReposAprèsHikiwake As Integer = 0

    ''' <summary>
    ''' A competitor is entered as "name-country-league-club"; the fight scoreboards show
    ''' "name-country", the country code being the flag's key.
    ''' </summary>
    Public Function FormateNomsMatchFight(ByVal NomComplet As String) As String
        Dim T() As String = Split(Trim(NomComplet), "-")
        If UBound(T) < 1 Then Return Trim(NomComplet)
        Return Trim(T(0)) & "-" & Trim(T(1))
    End Function

    ''' <summary>
    ''' Clock text to seconds: "3:00" gives 180, the hold-down's "15" gives 15. Anything else counts
    ''' as 0.
    ''' </summary>
    Public Function chMSStoSSint(ByVal ch As String) As Integer
        Dim T() As String = Split(Trim(ch), ":")
        If UBound(T) = 0 Then Return CInt(Int(Val(T(0))))
        Return CInt(Int(Val(T(0)))) * 60 + CInt(Int(Val(T(1))))
    End Function

    ''' <summary>
    ''' Seconds to the hold-down clock's two-digit text: 5 gives "05", 20 gives "20".
    ''' </summary>
    Public Function intToIMMOBch(ByVal secondes As Integer) As String
        If secondes < 0 Then secondes = 0
        Return Format(secondes, "00")
    End Function

    ''' <summary>
    ''' True when ch2 stands inside ch1 ("FI" in "10FI").
    ''' </summary>
    Public Function ch2incluDansCH1(ByVal ch2 As String, ByVal ch1 As String) As Boolean
        Return InStr(ch1, ch2) > 0
    End Function

    ''' <summary>
    ''' Shared by FormTicketFight and the fight scoreboards (the ticket's time field). Joins the
    ''' first two parts around the colon; text without a colon is returned unchanged.
    ''' </summary>
    Public Function strSansDeuxPoints(ByVal ch As String) As String

        Dim tbTps() As String

        tbTps = Split(ch, ":")
        If UBound(tbTps) = 0 Then
            Return ch
        Else
            Return tbTps(0) + tbTps(1)
        End If


    End Function

End Module
