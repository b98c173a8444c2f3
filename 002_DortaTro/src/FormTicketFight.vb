''' <summary>
''' Shows one stored bout: header labels, both fighters with their flags, the score coloured by the
''' winner, and a timeline where X is time at 4 pixels per second and Y comes from each event
''' letter.
''' </summary>
Public Class FormTicketFight

    Public intTempsCombat As Integer
    Public intHauteurBitmap As Integer
    Dim intTailleEnPixDe1minute As Integer
    Dim intLargeurEnPixels As Integer
    Dim intLargeurBitmap As Integer
    Dim Ratio As Single
    Dim intPosYmilieu As Integer
    ''' <summary>
    ''' TextEn2D also uses this as the masking colour, so the mask always matches the background.
    ''' </summary>
    Dim Fond As Brush = Brushes.LightYellow
    Dim chTicketTestR As String
    Dim chTicketTestB As String
    'Couples {code ASCII de la lettre d'événement, ordonnée associée}
    Dim EchelleDeValeurs_En_Y_RINIT(,) As Integer = {{90, 20}, {122, 20}, _
                                                     {65, 100}, {97, 100}, {66, 100}, {98, 100}, _
                                                     {75, 100}, {107, 100}, {76, 100}, {108, 100}, _
                                                     {87, 150}, {119, 150}, _
                                                     {83, 250}, {115, 250}, _
                                                     {67, 300}, {99, 300}, _
                                                     {72, 380}, {104, 380}, {88, 380}, {120, 380}, _
                                                     {70, 380}, {102, 380}, {77, 380}, {109, 380}}
    ''' <summary>
    ''' Both sides share this table. ParseChDansTABTicket reallocates it for blue, so the red table
    ''' is gone once blue drawing starts.
    ''' </summary>
    Dim TabEvénements(,) As String  'Contiendra le tableau de correspondance des lettres et de la durée en secondes
    ''' <summary>
    ''' Filled by InitialiseEchelleDeValeurs_En_Y_R with the same codes and the scaled ordinates.
    ''' The upper and lower case of a letter share one ordinate.
    ''' </summary>
    Dim EchelleDeValeurs_En_Y_R(23, 1) As Integer
    Dim DernierTempsEnSecondesR As Integer
    Dim DernierTempsEnSecondesB As Integer
    ''' <summary>
    ''' The arrays start with one slot so that UBound stays 0 until a second event is stored.
    ''' </summary>
    Dim tbTpsSecR(0) As Integer
    Dim tbTpsSecB(0) As Integer
    Dim tbValDeLettreR(0) As Integer
    Dim tbValDeLettreB(0) As Integer

    ''' <summary>
    ''' KeyPreview is set on the form, so Escape closes it whatever control has the focus.
    ''' </summary>
    Private Sub FormTicketFight_KeyUp(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.KeyEventArgs) _
                                     Handles MyBase.KeyUp
        With e
            Select Case .KeyCode
                Case Keys.Escape : Close()
            End Select
        End With


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                                           Handles MyBase.Load


        Dim strAn As String
        Dim strMois As String
        Dim strJour As String
        Dim strHeure As String
        Dim strMin As String
        Dim strNbMin As String = "3"
        Dim strNbSec As String = "00"

        If chTicketTestRetB = "" Then
            MsgBox("Pas de chaîne de combat disponible")
            Exit Sub
        End If

        Dim tbchTest() As Object
        Dim UB As Integer

        ' Fields read from the ticket: 3 title, 4 category, 5 time, 6 date and time as
        ' yyyymmddhhmm, 7 duration, 8 fight time in seconds, 9 and 10 names, 11 result, 12 events.
        tbchTest = Split(chTicketTestRetB, "$")
        UB = UBound(tbchTest)

        If UB >= 3 Then Me.LabelTitre.Text = tbchTest(3)
        If UB >= 4 Then Me.LabelCatégorie.Text = tbchTest(4)
        ' The time is accepted with or without a colon: "14:30" and "1430" both show "14:30".
        If UB >= 5 Then Me.LabelHeure.Text = Mid(strSansDeuxPoints(tbchTest(5)), 1, 2) + ":" + Mid(strSansDeuxPoints(tbchTest(5)), 3, 2)
        If UB >= 6 Then strAn = Mid(tbchTest(6), 1, 4)
        If UB >= 6 Then strMois = Mid(tbchTest(6), 5, 2)
        If UB >= 6 Then strJour = Mid(tbchTest(6), 7, 2)
        If UB >= 6 Then strHeure = Mid(tbchTest(6), 9, 2)
        If UB >= 6 Then strMin = Mid(tbchTest(6), 11, 2)

        Dim strLngCult As String

        If UB >= 6 Then
            strLngCult = NomCult
            ' "FR" shows day/month/year; any other culture shows month/day/year.
            If strLngCult = "FR" Then
                Me.LabelDate.Text = strJour + "/" + strMois + "/" + strAn
            Else
                Me.LabelDate.Text = strMois + "/" + strJour + "/" + strAn
            End If
        End If

        ' A 3-character duration such as "253" shows as "2:53".
        If UB >= 7 Then Me.LabelDurée.Text = Mid(tbchTest(7), 1, 1) + ":" + Mid(tbchTest(7), 2, 2)
        If UB >= 8 Then
            'Conversion des secondes en minutes et secondes totales
            strNbMin = Int(Val(tbchTest(8) / 60))
            strNbSec = Val(tbchTest(8) Mod 60)
            If Len(strNbSec) = 1 Then strNbSec = "0" + strNbSec
            Me.LabelTpsCombat.Text = strNbMin + ":" + strNbSec
        End If

        If UB >= 9 Then Me.LabelNomR.Text = tbchTest(9)
        If UB >= 10 Then Me.LabelNomB.Text = tbchTest(10)

        If UB >= 11 Then Me.LabelResult.Text = tbchTest(11)  'Donne le résultat sous la forme 24 / 36 par exemple

        If UB >= 12 Then SépareEvénementsRetB(tbchTest(12), chTicketTestR, chTicketTestB)  'Donne les 2 chaînes à afficher respectivement dans R et B

        Dim tbStr() As String

        'Correction temporaire
        'Tant que la FTI n'enregistre pas correctement le flag du pays, on va relire dans le nom du joueur
        'donc le code pays est entre les 2 signes "-
        'Le nom est du style :  Toto -FRA-

        tbStr = Split(Me.LabelNomR.Text, "-")

        ' A name ending in "-FRA-" splits on "-", and part 1 is the country code. A flag image 100
        ' pixels wide hides the box, and so does a name without "-".
        If UBound(tbStr) > 0 Then
            codP = tbStr(1)
            Me.PicturePaysRouge.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then
                Me.PicturePaysRouge.Visible = False
            Else
                Me.PicturePaysRouge.Visible = True
            End If

        Else
            Me.PicturePaysRouge.Visible = False
        End If

        tbStr = Split(Me.LabelNomB.Text, "-")

        If UBound(tbStr) > 0 Then
            codP = tbStr(1)
            Me.PicturePaysBlanc.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then
                Me.PicturePaysBlanc.Visible = False
            Else
                Me.PicturePaysBlanc.Visible = True
            End If

        Else
            Me.PicturePaysBlanc.Visible = False
        End If


        ' This runs last, so the duration and score it writes replace the ones set above.
        Affiche()

    End Sub


    ''' <summary>
    ''' Expects either no slash or at least two, since three parts are joined.
    ''' </summary>
    Private Function strSansSlash(ByVal ch As String) As String

        Dim tbTps() As String

        tbTps = Split(ch, "/")
        If UBound(tbTps) = 0 Then
            Return ch
        Else
            Return tbTps(0) + tbTps(1) + tbTps(2)
        End If

    End Function

    Private Sub SépareEvénementsRetB(ByVal ChInit As String, ByRef R As String, ByRef B As String)


        Dim chRouge As String = ""
        Dim chBleu As String = ""
        Dim Ch As String
        Dim i As Integer

        'Pour chaque groupe de 4 caractères de la chaine d'entrée, on extrait les parties Rouge ou Bleue
        For i = 1 To Len(ChInit) Step 4

            Ch = Mid(ChInit, i, 4)
            ' Only the last character of each group decides the side. A lowercase letter sends the
            ' group to blue, and any other character sends it to red: "253A" goes to R, "012w"
            ' goes to B.
            If InStr("abcdefghijklmnopqrstuvwxyz", Mid(Ch, Len(Ch), 1)) = 0 Then
                chRouge = chRouge + Ch
            Else


                If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ", Mid(Ch, Len(Ch), 1)) = 0 Then

                    chBleu = chBleu + Ch

                Else
                    MsgBox("Erreur, pas de lettre en 4ème position après le temps !")

                End If
            End If

        Next

        R = chRouge
        B = chBleu

    End Sub


    Private Sub InitialiseEchelleDeValeurs_En_Y_R()

        intTempsCombat = 180                   'Durée du combat, donc de la longueur du bitmap en minutes
        intHauteurBitmap = 200                 'Hauteur du bitmap en pixels
        ' Must stay 60 * 4 so that one minute on the scale matches the pixel positions from
        ' int_strTpsMSStointSSSmult4. It must also divide by 6 and by 60 into non-zero integers,
        ' because a For loop with a zero step never advances.
        intTailleEnPixDe1minute = 240          'Longueur d'un intervalle d'1 minute exprimée en pixels
        ' intTempsCombat is multiplied by the same 4 pixels per second: 180 * 4 = 720 pixels,
        ' which is three minutes of 240 pixels. The bitmap is 20 pixels wider, 740.
        intLargeurEnPixels = intTempsCombat * 4  'Longueur égale à converstion des minutes en pixels
        intLargeurBitmap = intLargeurEnPixels + 20
        ' Ratio is 200 / 400 = 0.5, so the ordinates of EchelleDeValeurs_En_Y_RINIT shrink to the
        ' bitmap height: 20 -> 10, 100 -> 50, 380 -> 190. The axis is at 100, so smaller values
        ' are drawn above it and larger values below it.
        Ratio = intHauteurBitmap / 400
        intPosYmilieu = intHauteurBitmap / 2

        'Couple de valeurs associées à la lettre de l'événement
        '   Code ASCII de la lettre - Valeur de l'ordinnnée associée
        '   Lorsqu'on veut connaître la valeur en Y d'un événement, on tape son code ASCII et
        '   on compare à l'ensemble de ces 24 valeurs pour connaître l'ordonnée associée
        'Cela se commide par dessin
        '   D'abord les lignes de même couleur, chaque Z est au début puis chaque lettre est affichée
        '    à droite de la précédente avec un tracé de couleur spécifique du type de liaison
        '    (offense - défense..) On pointe en prenant soit la fin du tracé qui part de Z pour le début 
        '    d'une nouvelle liaison ou la fin d'un tracé d'un dl d'une même lettre.


        Dim i As Integer

        ' Copies all 24 rows. EchelleDeValeurs_En_Y_RINIT must keep at least as many rows as
        ' EchelleDeValeurs_En_Y_R(23, 1), or this loop stops with an index error.
        For i = 0 To UBound(EchelleDeValeurs_En_Y_R)

            EchelleDeValeurs_En_Y_R(i, 0) = EchelleDeValeurs_En_Y_RINIT(i, 0)
            EchelleDeValeurs_En_Y_R(i, 1) = EchelleDeValeurs_En_Y_RINIT(i, 1) * Ratio

        Next

    End Sub

    ''' <summary>
    ''' Red is drawn before blue. Each side is a chain of segments that starts on the axis at the
    ''' left edge, and every event point gets a silver line to the axis and a label.
    ''' </summary>
    Private Sub Affiche()

        InitialiseEchelleDeValeurs_En_Y_R()

        Dim pen1 As Pen
        Dim Pt1 As Point
        Dim Pt2 As Point
        Dim i As Integer

        'Création de la feuille
        Dim BitMap As New Bitmap(intLargeurBitmap, intHauteurBitmap)
        Dim g As Graphics = Graphics.FromImage(BitMap)

        Dim r1 As Rectangle
        r1.X = 0
        r1.Y = 0
        r1.Width = intLargeurBitmap
        r1.Height = intHauteurBitmap
        g.FillRectangle(Fond, r1)

        'Traçage des lignes

        pen1 = New Pen(Color.Black, 2)

        Dim Penoffense As New Pen(Color.LightGreen, 6)
        Dim Pendefense As New Pen(Color.LightBlue, 6)
        Dim PenJoker As New Pen(Color.Coral, 6)
        Dim Penlignes As New Pen(Color.DarkViolet, 2)

        'Horizontale du bas
        Pt1 = New Point(0, intPosYmilieu)
        Pt2 = New Point(intLargeurEnPixels, intPosYmilieu)

        g.DrawLine(pen1, Pt1, Pt2)

        'Texte en bas de la catégorie de l'affrontement + verticales toutes les minutes
        Dim intTpsIntervalleEnPixels As Integer

        Dim pos As Point
        Dim intNumeroMinute As Integer

        intNumeroMinute = 0
        '1 intervalle d'1 minute = intTailleEnPixDe1Minute pixels

        For intTpsIntervalleEnPixels = 0 To intLargeurEnPixels Step intTailleEnPixDe1minute

            Pt1 = New Point(intTpsIntervalleEnPixels, intPosYmilieu + 10)
            Pt2 = New Point(intTpsIntervalleEnPixels, intPosYmilieu - 10)

            g.DrawLine(Penlignes, Pt1, Pt2)

            '''''''''''''''''''''''''
            pos = New Point(intTpsIntervalleEnPixels, intPosYmilieu + 15)
            TextEn2D(g, pos, intNumeroMinute, Fonte(""), Color.Black)
            intNumeroMinute = intNumeroMinute + 1

        Next

        'Traçage des courts traits tous les 6eme d'intervalles d'1 minute
        pen1 = New Pen(Color.Black, 2)

        Dim intDemiIntervalleEnPixels As Integer

        ' 240 / 6 = 40 pixels, one mark every 10 seconds.
        intDemiIntervalleEnPixels = intTailleEnPixDe1minute / 6

        For intTpsIntervalleEnPixels = 0 To intLargeurEnPixels Step intDemiIntervalleEnPixels

            Pt1 = New Point(intTpsIntervalleEnPixels, intPosYmilieu + 5)
            Pt2 = New Point(intTpsIntervalleEnPixels, intPosYmilieu - 5)

            g.DrawLine(Penlignes, Pt1, Pt2)

            '''''''''''''''''''''''''
        Next


        ''Traçage des très courts traits tous les 60ème d'intervalles d'1 minute
        pen1 = New Pen(Color.Black, 1)

        Dim IntIntervalleEnPixels60eme As Integer

        ' 240 / 60 = 4 pixels, one mark per second.
        IntIntervalleEnPixels60eme = intTailleEnPixDe1minute / 60

        For intTpsIntervalleEnPixels = 0 To intLargeurEnPixels Step IntIntervalleEnPixels60eme

            Pt1 = New Point(intTpsIntervalleEnPixels, intPosYmilieu + 3)
            Pt2 = New Point(intTpsIntervalleEnPixels, intPosYmilieu - 3)

            g.DrawLine(pen1, Pt1, Pt2)

        Next

        ''Traçage des moyens traits tous les 12ème d'intervalles d'1 minute
        pen1 = New Pen(Color.DarkViolet, 2)

        Dim IntIntervalleEnPixels12eme As Integer

        ' 240 / 60 * 5 = 20 pixels, one violet mark every 5 seconds, drawn over the one-second
        ' marks.
        IntIntervalleEnPixels12eme = intTailleEnPixDe1minute / 60 * 5

        For intTpsIntervalleEnPixels = 0 To intLargeurEnPixels Step IntIntervalleEnPixels12eme

            Pt1 = New Point(intTpsIntervalleEnPixels, intPosYmilieu + 3)
            Pt2 = New Point(intTpsIntervalleEnPixels, intPosYmilieu - 3)

            g.DrawLine(pen1, Pt1, Pt2)

        Next

        ''''''''''''''''''''''''''''''''''''''
        '''''''''''Rouge'''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''
        pen1 = New Pen(Color.Red, 3)

        ParseChDansTABTicket(TabEvénements, chTicketTestR)
        'En retour, on a un tableau où x est la lettre de l'événement et y la durée associée exprimée en secondes

        'Traçage des traits pour la couleur de l'offense
        'Exemple Zw53DF34
        Dim intDernierTpsEnSecondes As Integer
        Dim intDerniervalEnY As Integer
        Dim intDernierPtX As Integer
        Dim intDerniervalSur_EchelleY As Integer

        intDernierPtX = 0
        intDerniervalSur_EchelleY = intPosYmilieu

        Dim intTpsEnSecondes As Integer
        Dim intvalSur_EchelleY As Integer

        Dim strLettreEvt As String

        Dim intNumLigneTabTpsX As Integer
        Dim intNumLigneTabTpsY As Integer


        'On initialise les tabeaux de comparaison qui serviront à savoir s'il y a une place disponible pour afficher le nom d'un joueur
        intNumLigneTabTpsX = -1
        intNumLigneTabTpsY = -1

        'Pour chaque couple {999M, C}  999 est le temps en secondes 
        'M0V1W1V4J3
        For i = 0 To UBound(TabEvénements)

            intTpsEnSecondes = int_strTpsMSStointSSSmult4(TabEvénements(i, 0))

            'Mise à jour du tableau de temps en secondes
            intNumLigneTabTpsX = intNumLigneTabTpsX + 1
            ReDim Preserve tbTpsSecR(intNumLigneTabTpsX)
            tbTpsSecR(intNumLigneTabTpsX) = intTpsEnSecondes

            intvalSur_EchelleY = intValeurYdelaStrLettreEvénement(TabEvénements(i, 1))

            'Mise à jour du tableau de valeurs Y de la lettre d'événement affichée
            intNumLigneTabTpsY = intNumLigneTabTpsY + 1
            ReDim Preserve tbValDeLettreR(intNumLigneTabTpsY)
            tbValDeLettreR(intNumLigneTabTpsY) = intvalSur_EchelleY

            intDernierTpsEnSecondes = intTpsEnSecondes

            intDerniervalEnY = intValeurYdelaStrLettreEvénement(TabEvénements(i, 1))

            Pt1 = New Point(intDernierPtX, intDerniervalSur_EchelleY)

            Pt2 = New Point(intDernierTpsEnSecondes, intDerniervalEnY)

            ' V and v are drawn with the 6-pixel green pen, and the next Select then draws the
            ' 3-pixel side colour inside it. J and j end with the 6-pixel coral or light-blue pen
            ' on top.
            Select Case TabEvénements(i, 1)
                Case "V", "v"
                    g.DrawLine(Penoffense, Pt1, Pt2)

                Case Else
                    g.DrawLine(pen1, Pt1, Pt2)

            End Select


            Select Case TabEvénements(i, 1)
                Case "J"
                    g.DrawLine(PenJoker, Pt1, Pt2)

                Case "j"
                    g.DrawLine(Pendefense, Pt1, Pt2)

                Case Else
                    g.DrawLine(pen1, Pt1, Pt2)

            End Select


            OrthogonalesDeXàlaBarreDesTemps(g, Pt2)

            strLettreEvt = strTexteEvénementAssociéALettreEvénement(TabEvénements(i, 1))

            Me.PictureBox1.Image = BitMap

            pos.X = Pt2.X
            pos.Y = Pt2.Y

            'Affichage des labels levés ou baissés à partir de la barre 
            'Si la lettre est au dessus de la barre des temps, on met le texte à droite et en haut de la lettre car
            'il y assez de place entre la lettre et l'axe des temps pour écrire
            'Par contre si la lettre est sous la barre des temps der l'axe des temps, alors on met le texte en haut et à droite

            'Tests du positionnement des labels
            'M0V3W1V3J3FI
            If Not EspaceLibreR() Then

                'Textes levés
                If intvalSur_EchelleY > intPosYmilieu Then
                    pos = New Point(intDernierTpsEnSecondes + 10, intDerniervalEnY)
                Else
                    pos = New Point(intDernierTpsEnSecondes - 10, intDerniervalEnY - 40)
                End If

            Else
                If intvalSur_EchelleY > intPosYmilieu Then
                    pos = New Point(intDernierTpsEnSecondes - 10, intDerniervalEnY)
                Else
                    pos = New Point(intDernierTpsEnSecondes - 10, intDerniervalEnY - 20)
                End If

            End If

            TextEn2D(g, pos, strLettreEvt, Fonte(TabEvénements(i, 1)), Color.Red)


            DernierTempsEnSecondesR = intTpsEnSecondes

            intDernierPtX = intDernierTpsEnSecondes
            intDerniervalSur_EchelleY = intDerniervalEnY

        Next

        ''''''''''''''''''''''''''''''''''''''
        '''''''''bleu'''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''

        pen1 = New Pen(Color.Navy, 3)
        ParseChDansTABTicket(TabEvénements, chTicketTestB)
        'En retour, on a un tableau où x est la lettre de l'événement et y la durée associée exprimée en secondes

        'Traçage des traits pour la couleur de l'offense
        'Exemple Zw53DF34

        intDernierPtX = 0
        intDerniervalSur_EchelleY = intPosYmilieu

        intNumLigneTabTpsY = -1

        'On initialise les tabeaux de comparaison qui serviront à savoir s'il y a une place disponible pour afficher le nom d'un joueur
        'On récupère l'index du tableau alimenté par le fichier C des points R
        intNumLigneTabTpsY = intNumLigneTabTpsY + 1
        intNumLigneTabTpsX = -1


        'Pour chaque couple {999M, C}  999 est le temps en secondes 
        'M0V1W1V4J3
        For i = 0 To UBound(TabEvénements)

            intTpsEnSecondes = int_strTpsMSStointSSSmult4(TabEvénements(i, 0))

            'Mise à jour du tableau de temps en secondes
            intNumLigneTabTpsX = intNumLigneTabTpsX + 1
            ReDim Preserve tbTpsSecB(intNumLigneTabTpsX)
            tbTpsSecB(intNumLigneTabTpsX) = intTpsEnSecondes

            intvalSur_EchelleY = intValeurYdelaStrLettreEvénement(TabEvénements(i, 1))

            'Mise à jour du tableau de valeurs Y de la lettre d'événement affichée
            intNumLigneTabTpsY = intNumLigneTabTpsY + 1
            ReDim Preserve tbValDeLettreB(intNumLigneTabTpsY)
            tbValDeLettreB(intNumLigneTabTpsY) = intvalSur_EchelleY

            intDernierTpsEnSecondes = intTpsEnSecondes

            intDerniervalEnY = intValeurYdelaStrLettreEvénement(TabEvénements(i, 1))

            Pt1 = New Point(intDernierPtX, intDerniervalSur_EchelleY)

            Pt2 = New Point(intDernierTpsEnSecondes, intDerniervalEnY)

            Select Case TabEvénements(i, 1)
                Case "V", "v"
                    g.DrawLine(Penoffense, Pt1, Pt2)

                Case Else
                    g.DrawLine(pen1, Pt1, Pt2)
            End Select


            Select Case TabEvénements(i, 1)
                Case "J"
                    g.DrawLine(PenJoker, Pt1, Pt2)

                Case "j"
                    g.DrawLine(Pendefense, Pt1, Pt2)

                Case Else
                    g.DrawLine(pen1, Pt1, Pt2)

            End Select


            OrthogonalesDeXàlaBarreDesTemps(g, Pt2)

            strLettreEvt = strTexteEvénementAssociéALettreEvénement(TabEvénements(i, 1))

            Me.PictureBox1.Image = BitMap


            pos.X = Pt2.X - 10
            pos.Y = Pt2.Y - 20

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Affichage des labels levés ou baissés à partir de la barre 
            'Si la lettre est au dessus de la barre des temps, on met le texte à droite et en haut de la lettre car
            'il y aura assez de place entre la lettre et l'axe des temps pour écrire
            'Par contre si la lettre est sous la barre des temps der l'axe des temps, alors on met le texte en haut et à droite
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If Not EspaceLibreB() Then

                'Textes levés
                If intvalSur_EchelleY > intPosYmilieu Then
                    pos = New Point(intDernierTpsEnSecondes + 10, intDerniervalEnY)
                Else
                    pos = New Point(intDernierTpsEnSecondes - 10, intDerniervalEnY - 40)
                End If

            Else
                If intvalSur_EchelleY > intPosYmilieu Then
                    pos = New Point(intDernierTpsEnSecondes - 10, intDerniervalEnY)
                Else
                    pos = New Point(intDernierTpsEnSecondes - 10, intDerniervalEnY - 20)
                End If

            End If

            TextEn2D(g, pos, strLettreEvt, Fonte(TabEvénements(i, 1)), Color.Navy)

            intDernierPtX = intDernierTpsEnSecondes

            intDerniervalSur_EchelleY = intDerniervalEnY

        Next


        Me.PictureBox1.Height = BitMap.Height
        Me.PictureBox1.Width = BitMap.Width
        Me.PictureBox1.Image = BitMap

        ' Centres the timeline using the outer width of the form.
        Me.PictureBox1.Left = (Me.Width - Me.PictureBox1.Width) / 2

        'Affichage de la durée du combat
        Dim tpsFin As String

        ' Takes three characters starting four from the end, so the final character is skipped. A
        ' ticket ending in "2537" shows "2:53". This replaces the duration set in Form1_Load.
        tpsFin = Mid(chTicketTestRetB, Len(chTicketTestRetB) - 3, 3)

        Me.LabelDurée.Text = Mid(tpsFin, 1, 1) + ":" + Mid(tpsFin, 2, 2)

        'Affichage du score
        Dim tb() As String
        Dim TypeVainqueur As String

        tb = Split(chTicketTestRetB, "$")

        ' The score is recomputed from the last "$" field and replaces the text set in Form1_Load.
        ' Every return path of strCalculResult sets TypeVainqueur.
        Me.LabelResult.Text = strCalculResult(tb(UBound(tb)), TypeVainqueur)

        Select Case TypeVainqueur

            Case "rouge"

                Me.LabelResult.ForeColor = Color.Red

            Case "bleu"

                Me.LabelResult.ForeColor = Color.Navy

        End Select

    End Sub

    ''' <summary>
    ''' Returns False when the last two red events are less than 20 pixels (5 seconds) apart and
    ''' share an ordinate, e.g. 400 and 412 both at 50. While UBound is 0, a single event is stored,
    ''' and there is room.
    ''' </summary>
    Private Function EspaceLibreR() As Boolean

        Dim resultat As Boolean
        Dim intTpsPrec As Integer
        Dim intTpsAcuel As Integer

        resultat = True

        'Si c'est la lettre du dessus ou du dessous qui a déjà été utilisé, alors il y a peu de place pour afficher le nom du joueur

        If UBound(tbTpsSecR) = 0 Then
            Return True

        End If

        intTpsAcuel = tbTpsSecR(UBound(tbTpsSecR))
        intTpsPrec = tbTpsSecR(UBound(tbTpsSecR) - 1)

        If intTpsAcuel - intTpsPrec < 20 Then

            If tbValDeLettreR(UBound(tbValDeLettreR) - 1) = tbValDeLettreR(UBound(tbValDeLettreR)) Then

                resultat = False

            End If

        End If

        Return resultat

    End Function

    ''' <summary>
    ''' This also compares against every red event, so the red arrays must be filled before the blue
    ''' labels are placed.
    ''' </summary>
    Private Function EspaceLibreB() As Boolean

        Dim resultat As Boolean
        Dim intTpsPrec As Integer
        Dim intTpsAcuel As Integer
        Dim i As Integer

        resultat = True

        'Si c'est la lettre du dessus ou du dessous qui a déjà été utilisé, alors il y a peu de place pour afficher le nom du joueur

        If UBound(tbTpsSecB) = 0 Then
            Return True

        End If

        intTpsAcuel = tbTpsSecB(UBound(tbTpsSecB))
        intTpsPrec = tbTpsSecB(UBound(tbTpsSecB) - 1)

        'Test sur les événements précédents de même couleur  (B)
        If intTpsAcuel - intTpsPrec < 20 Then

            If tbValDeLettreB(UBound(tbValDeLettreB) - 1) = tbValDeLettreB(UBound(tbValDeLettreB)) Then

                resultat = False

            End If

        End If

        'Test sur les événements précédents de la couleur opposée (R)
        For i = 0 To UBound(tbTpsSecR)

            If Math.Abs(tbTpsSecB(UBound(tbTpsSecB)) - tbTpsSecR(i)) < 20 Then

                If tbValDeLettreB(UBound(tbValDeLettreB)) = tbValDeLettreR(i) Then

                    resultat = False

                End If

            End If
        Next

        Return resultat

    End Function

    ''' <summary>
    ''' WA labels use 8 points; all other labels use 12.
    ''' </summary>
    Private Function Fonte(ByVal t As String) As System.Drawing.Font

        If strTexteEvénementAssociéALettreEvénement(t) = "WA" Or strTexteEvénementAssociéALettreEvénement(t) = "wa" Then

            Return New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold, GraphicsUnit.Point, 0)
        Else
            Return New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, 0)

        End If

    End Function


    Private Sub TextEn2D(ByVal g As Graphics, ByVal position As PointF, ByVal text As String, ByVal ft As Font, ByVal c1 As Color)
        Dim r1 As New RectangleF(position, g.MeasureString(text, ft))

        Dim Pt1 As Point
        Dim Pt2 As Point
        Dim brTexte As Brush
        Dim pen1 As Pen

        'Si le texte est un chiffre (graduation 24 minutes de combat) 
        If InStr("0123456789", text) <> 0 Then
            position.X = position.X - 10
            If text = "0" Then position.X = position.X + 8
            text = text + "min"  'On ajoute min derriste chaque chiffre
            ft = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold, GraphicsUnit.Point, 0)
        End If


        ' Labels for u, v, i and j are blanked, so these events show only their line.
        If InStr("uUvViIjJ", text) <> 0 Then
            text = ""
        End If


        ' A 10-pixel stroke in the background colour blanks 20 pixels of the line under the FI, H,
        ' F, M or X label. The text is then moved 8 pixels off that strip.
        pen1 = New Pen(Fond, 10)

        '''''''''''''''''''''''''''''
        'Levé ou baissé de la ligne précédente
        Select Case text

            Case "FI"
                Pt1.X = position.X
                Pt1.Y = position.Y + 20

                Pt2.X = position.X + 20
                Pt2.Y = position.Y + 20

                g.DrawLine(pen1, Pt1, Pt2)

                position.Y = position.Y + 8

            Case "H", "F", "M", "X"

                Pt1.X = position.X
                Pt1.Y = position.Y

                Pt2.X = position.X + 20
                Pt2.Y = position.Y

                g.DrawLine(pen1, Pt1, Pt2)

                position.Y = position.Y - 8

            Case Else

        End Select
        ''''''''''''''''''''''''''''''

        Select Case c1

            Case Color.Navy
                brTexte = Brushes.Navy

            Case Color.Black
                brTexte = Brushes.Black

            Case Else
                brTexte = Brushes.Red

        End Select

        g.DrawString(text, ft, brTexte, position)
    End Sub


    'A partir de la langue d'un ticket complet enregistré dans DBTicket, on extrait la partie du combat
    'Et on le transforme pour avoir la même syntaxe pour division quel que soit le format de son enregistrement
    'C'est parti avec le double point car ce format existe dans les chaînes de XP Fight.
    'Les 2 points sont supprimés si le format d'entrée de la durée existe aussi dans DBTicket
    Private Sub ParseChDansTABTicket(ByRef tb(,) As String, ByVal Ch As String)

        Dim i As Integer
        Dim intIndex As Integer
        Dim intLNG As Integer
        Dim UB As Integer

        'On détermine la longueur finale en enlevant d'abord les 2 points de chaque pour avoir M9999n avec M : minute, 9999 : secondes et n : code lettre
        'Puis, on la divise par 4
        'Cela nous donne l'index du tableau x de de la luste des événement par couple M9999,n
        intLNG = Len(Ch)

        'Ajout correction
        UB = intLNG / 4

        ' Each 4-character group is three time characters followed by one letter. "253A012w" gives
        ' tb(0) = {"253", "A"} and tb(1) = {"012", "w"}. UB comes from a floating division rounded
        ' to Integer, so the length should be a multiple of 4. An empty string gives an empty
        ' table, and nothing is drawn for that side.
        ReDim tb(UB - 1, 1)

        intIndex = 0

        'Ajout de la correction UB
        For i = 1 To intLNG - 1 Step 4  'Dans le format d'entrée de DBTicket, chaque couple d'événements a pour longueur 5 (M9999 : lettre) (avec 2 deux points)
            tb(intIndex, 0) = Mid(Ch, i, 3)      'Le temps en secondes                       
            tb(intIndex, 1) = Mid(Ch, i + 3, 1)  'qui s'écrit sur 3 caractères qui est suivi de la lettre  
            intIndex = intIndex + 1
        Next


    End Sub

    Private Function int_strTpsMSStointSSSmult4(ByVal MSS As String) As Integer

        'Le M de MSS est la minute écolée depuis zéro secondes
        'Le S les les 2 premiers secondes écoulées à partir de la dernière minute entamée
        'Le S est le troisième des 3 chiffres des secondes
        'VB traite le réel comme une chaîne dont la longueur avant le point va être transformée
        ' en secondes écoulées en les arrondissant

        If Len(MSS) <> 3 Then Return 0
        ' Returns the elapsed seconds times 4, which is also the X pixel of the event. For "253":
        ' 2 min 53 s gives (2*60+53)*4 = 692. Any string that is not exactly 3 characters gives 0,
        ' which puts the event at the left edge.
        Return (Val(Mid(MSS, 1, 1)) * 60 + Val(Mid(MSS, 2, 2))) * 4

    End Function


    Private Function intValeurYdelaStrLettreEvénement(ByVal StrLettre As String) As Integer

        Dim i As Integer
        Dim Cod As Integer

        ' StrLettre must hold at least one character, and only its first character is looked up. A
        ' letter that is not in the table returns intPosYmilieu, so its segment runs along the
        ' time axis.
        Cod = Asc(StrLettre)

        For i = 0 To UBound(EchelleDeValeurs_En_Y_R)

            If EchelleDeValeurs_En_Y_R(i, 0) = Cod Then

                Return EchelleDeValeurs_En_Y_R(i, 1)
            End If
        Next

        'Si on arrive ici, c'est que la lettre n'existe pas dans la table
        'Donc l'ordonnée est la même que l'axe des temps
        Return intPosYmilieu

    End Function

    ''' <summary>
    ''' K and L share the label "IP3"; unknown letters give an empty label.
    ''' </summary>
    Private Function strTexteEvénementAssociéALettreEvénement(ByVal lettre As String) As String

        Select Case lettre

            Case "Z", "z"
                Return "FI"
            Case "A", "a"
                Return "IP1"
            Case "B", "b"
                Return "IP2"
            Case "K", "k"
                Return "IP3"
            Case "L", "l"
                Return "IP3"
            Case "W", "w"
                Return "WA"
            Case "C", "c"
                Return "C"
            Case "S", "s"
                Return "S"
            Case "H", "h"
                Return "H"
            Case "X", "x"
                Return "X"
            Case "F", "f"
                Return "F"
            Case "M", "m"
                Return "M"
            Case "D", "d"
                Return "D"
            Case "U", "u"
                Return "u"

            Case "V", "v"
                Return "v"
            Case "I", "i"
                Return "i"
            Case "J", "j"
                Return "j"
            Case Else
                Return ""

        End Select

    End Function


    Private Sub OrthogonalesDeXàlaBarreDesTemps(ByVal Gr As Graphics, ByVal X As Point)

        Dim Pt1 As Point
        Dim Pt2 As Point
        Dim pen1 As Pen

        Pt1 = X
        Pt2 = New Point(Pt1.X, intPosYmilieu)
        pen1 = New Pen(Color.Silver, 1)
        Gr.DrawLine(pen1, Pt1, Pt2)

    End Sub


    Private Sub LabelNomR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelNomR.Click, LabelNomB.Click, LabelResult.Click

    End Sub


    ''' <summary>
    ''' Clicking the form or the timeline closes it.
    ''' </summary>
    Private Sub FormTicketFight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click

        Me.Close()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Me.Close()

    End Sub

    Private Function strCalculResult(ByVal strCh As String, ByRef vq As String) As String

        Dim i As Integer
        Dim RWDJ As Integer
        Dim L As Integer

        RWDJ = 0
        L = 0

        For i = 1 To Len(strCh)

            Select Case Mid(strCh, i, 1)

                Case "A", "B", "K"

                    RWDJ = RWDJ + 2

                Case "a", "b", "k"

                    L = L + 2

                Case "L"

                    RWDJ = RWDJ + 3

                Case "l"

                    L = L + 3

                Case "W"

                    RWDJ = RWDJ + 1

                Case "w"

                    L = L + 1

                Case "X", "H", "F", "M"

                    ' The first X, H, F or M ends the count. Uppercase makes blue the winner and
                    ' lowercase makes red the winner, with at least 14 points against 0 and the
                    ' letter appended, e.g. "14/0X". Z gives red and z gives blue, shown as
                    ' "14FI/0". Characters after that letter are ignored.
                    If L < 14 Then L = 14
                    vq = "bleu"
                    Return CStr(L) + "/0" + UCase(Mid(strCh, i, 1))

                Case "x", "h", "f", "m"

                    If RWDJ < 14 Then RWDJ = 14
                    vq = "rouge"
                    Return CStr(RWDJ) + "/0" + UCase(Mid(strCh, i, 1))


                Case "Z"

                    If RWDJ < 14 Then RWDJ = 14
                    vq = "rouge"
                    Return CStr(RWDJ) + "FI/0"

                Case "z"

                    If L < 14 Then L = 14
                    vq = "bleu"
                    Return CStr(L) + "FI/0"


            End Select

        Next

        ' A, B and K score 2, L scores 3 and W scores 1; uppercase counts for red and lowercase
        ' for blue. "ABw" gives "4/1" to red. A tie goes to blue because the test is strict.
        If RWDJ > L Then
            vq = "rouge"
            Return CStr(RWDJ) + "/" + CStr(L)
        Else
            vq = "bleu"
            Return CStr(L) + "/" + CStr(RWDJ)
        End If

    End Function
End Class
