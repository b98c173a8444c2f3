''' <summary>
''' Données et règles partagées par les écrans de répartition FormRepart1..8 : la langue, le titre,
''' les tapis (une entrée "&lt;nom&gt; : &lt;H&gt;h &lt;MM&gt; min." par catégorie), leurs sauvegardes
''' pour Réinit et les tableaux d'enregistrement du rapport.
''' </summary>
Module ModRepart

    ''' <summary>"FR" pour le français ; toute autre valeur donne l'anglais.</summary>
    Public Langue As String = "FR"
    Public TitreDeLaCompétition As String = ""
    ''' <summary>Nombre de tapis de la répartition en cours (1 à 8).</summary>
    Public intNbTapis As Integer = 1
    ''' <summary>Numéro du tapis sous la souris pendant un glisser-déposer (posé par MouseDown puis DragOver).</summary>
    Public intNOtapisEnCoursPendantDrag As Integer

    Public TabTapis1() As String = {}, TabTapis2() As String = {}, TabTapis3() As String = {}, TabTapis4() As String = {}
    Public TabTapis5() As String = {}, TabTapis6() As String = {}, TabTapis7() As String = {}, TabTapis8() As String = {}
    Public TabSave1() As String = {}, TabSave2() As String = {}, TabSave3() As String = {}, TabSave4() As String = {}
    Public TabSave5() As String = {}, TabSave6() As String = {}, TabSave7() As String = {}, TabSave8() As String = {}

    ' Tableaux d'enregistrement pour le rapport : TabEnrXdeN = tapis X d'une répartition sur N tapis.
    Public TabEnr1de1() As String = {}
    Public TabEnr1de2() As String = {}, TabEnr2de2() As String = {}
    Public TabEnr1de3() As String = {}, TabEnr2de3() As String = {}, TabEnr3de3() As String = {}
    Public TabEnr1de4() As String = {}, TabEnr2de4() As String = {}, TabEnr3de4() As String = {}, TabEnr4de4() As String = {}
    Public TabEnr1de5() As String = {}, TabEnr2de5() As String = {}, TabEnr3de5() As String = {}, TabEnr4de5() As String = {}, TabEnr5de5() As String = {}
    Public TabEnr1de6() As String = {}, TabEnr2de6() As String = {}, TabEnr3de6() As String = {}, TabEnr4de6() As String = {}, TabEnr5de6() As String = {}, TabEnr6de6() As String = {}
    Public TabEnr1de8() As String = {}, TabEnr2de8() As String = {}, TabEnr3de8() As String = {}, TabEnr4de8() As String = {}
    Public TabEnr5de8() As String = {}, TabEnr6de8() As String = {}, TabEnr7de8() As String = {}, TabEnr8de8() As String = {}

    ''' <summary>Tous les tapis dans l'ordre : TabTapis(1) est TabTapis1.</summary>
    Private Function TabTapis(ByVal No As Integer) As String()
        Select Case No
            Case 1 : Return TabTapis1
            Case 2 : Return TabTapis2
            Case 3 : Return TabTapis3
            Case 4 : Return TabTapis4
            Case 5 : Return TabTapis5
            Case 6 : Return TabTapis6
            Case 7 : Return TabTapis7
            Case Else : Return TabTapis8
        End Select
    End Function

    Private Sub MetDansTabTapis(ByVal No As Integer, ByVal Tb() As String)
        Select Case No
            Case 1 : TabTapis1 = Tb
            Case 2 : TabTapis2 = Tb
            Case 3 : TabTapis3 = Tb
            Case 4 : TabTapis4 = Tb
            Case 5 : TabTapis5 = Tb
            Case 6 : TabTapis6 = Tb
            Case 7 : TabTapis7 = Tb
            Case Else : TabTapis8 = Tb
        End Select
    End Sub

    Private Sub MetDansTabSave(ByVal No As Integer, ByVal Tb() As String)
        Select Case No
            Case 1 : TabSave1 = Tb
            Case 2 : TabSave2 = Tb
            Case 3 : TabSave3 = Tb
            Case 4 : TabSave4 = Tb
            Case 5 : TabSave5 = Tb
            Case 6 : TabSave6 = Tb
            Case 7 : TabSave7 = Tb
            Case Else : TabSave8 = Tb
        End Select
    End Sub

    ''' <summary>
    ''' Répartit les catégories sur NbTapis tapis : chaque catégorie, dans l'ordre donné, va sur le
    ''' tapis qui a le moins de temps jusque-là (le plus petit numéro en cas d'égalité). Remplit
    ''' TabTapis1..8 et TabSave1..8 ; les tapis au-delà de NbTapis restent vides.
    ''' </summary>
    Public Sub RépartitSurLesTapis(ByVal Catégories() As String, ByVal NbTapis As Integer)
        Dim Listes(8) As List(Of String)
        Dim Temps(8) As Integer
        Dim No, Meilleur As Integer
        For No = 1 To 8
            Listes(No) = New List(Of String)
        Next
        For Each Cat As String In Catégories
            Meilleur = 1
            For No = 2 To NbTapis
                If Temps(No) < Temps(Meilleur) Then Meilleur = No
            Next
            Listes(Meilleur).Add(Cat)
            Temps(Meilleur) += strRetourneTpsDeTableauChEnIntMinutes(Cat)
        Next
        intNbTapis = NbTapis
        For No = 1 To 8
            MetDansTabTapis(No, Listes(No).ToArray())
            ' Un tapis vide garde, comme FormRepart1, une sauvegarde d'une case à Nothing (ce que Réinit attend).
            MetDansTabSave(No, If(Listes(No).Count = 0, New String(0) {}, Listes(No).ToArray()))
        Next
    End Sub

    ''' <summary>Minutes en texte : 72 donne "1h 12 min.".</summary>
    Public Function strTpsShortMinToHm(ByVal Minutes As Short) As String
        Return (Minutes \ 60).ToString() & "h " & (Minutes Mod 60).ToString("00") & " min."
    End Function

    ''' <summary>Temps en minutes d'un texte "1h 12 min." (72) ; 0 pour un texte sans temps.</summary>
    Public Function strRetourneTpsDeChEnIntMinutes(ByVal Ch As String) As Integer
        Dim PosH As Integer = InStr(Ch, "h")
        If PosH = 0 Then Return CInt(Val(Ch))
        Return CInt(Val(Left(Ch, PosH - 1)) * 60 + Val(Mid(Ch, PosH + 1)))
    End Function

    ''' <summary>Temps en minutes d'une entrée "Cat : 1h 12 min." ; 0 pour une case vide.</summary>
    Public Function strRetourneTpsDeTableauChEnIntMinutes(ByVal Ch As String) As Integer
        If InStr(Ch, ":") = 0 Then Return 0
        Return strRetourneTpsDeChEnIntMinutes(Mid(Ch, InStr(Ch, ":") + 1))
    End Function

    ''' <summary>L'entrée avec son temps remplacé : ("Cat : 1h 12 min.", 36) donne "Cat : 0h 36 min.".</summary>
    Public Function ChangeTempsDansStrCH1avecIntTps(ByVal strCH1 As String, ByVal intTps As Integer) As String
        Return strTêteSeule(strCH1) & " : " & strTpsShortMinToHm(CShort(intTps))
    End Function

    ''' <summary>Le nom seul d'une entrée : "Cat : 1h 12 min." donne "Cat".</summary>
    Public Function strTêteSeule(ByVal Ch As String) As String
        If InStr(Ch, ":") = 0 Then Return Trim(Ch)
        Return Trim(Left(Ch, InStr(Ch, ":") - 1))
    End Function

    ''' <summary>Le temps seul d'une entrée, entre parenthèses : "Cat : 1h 12 min." donne "(1h 12 min.)".</summary>
    Public Function strQueueSeuleEntreParenthèses(ByVal Ch As String) As String
        If InStr(Ch, ":") = 0 Then Return ""
        Return "(" & Trim(Mid(Ch, InStr(Ch, ":") + 1)) & ")"
    End Function

    ''' <summary>Somme des temps des entrées d'un tapis, en minutes.</summary>
    Public Function intSommeDeCeTap(ByVal Tb() As String) As Integer
        Dim Somme As Integer = 0
        For Each Ch As String In Tb
            Somme += strRetourneTpsDeTableauChEnIntMinutes(Ch)
        Next
        Return Somme
    End Function

    ''' <summary>Temps total d'un tapis en texte, comme dans l'en-tête : "2h 37 min.".</summary>
    Public Function strTempsTotalDeTab(ByVal Tb() As String) As String
        Return strTpsShortMinToHm(CShort(intSommeDeCeTap(Tb)))
    End Function

    ''' <summary>
    ''' Vide un tableau d'enregistrement : autant de cases "" qu'il y a d'entrées sur tous les
    ''' tapis, si bien que n'importe quel tapis y tient.
    ''' </summary>
    Public Sub Met_vide_dansTB(ByRef TB() As String)
        Dim NbEntrées As Integer = 0
        For No As Integer = 1 To 8
            NbEntrées += TabTapis(No).Length
        Next
        TB = New String(NbEntrées - 1) {}
        For i As Integer = 0 To NbEntrées - 1
            TB(i) = ""
        Next
    End Sub

    ''' <summary>Échange les têtes (ce qui précède "=") de deux en-têtes de tapis ; chacun garde son temps.</summary>
    Public Sub strIntervertitTêtesC1etC2(ByRef C1 As String, ByRef C2 As String)
        Dim Tête1 As String = Left(C1, InStr(C1, "=") - 1)
        Dim Tête2 As String = Left(C2, InStr(C2, "=") - 1)
        C1 = Tête2 & Mid(C1, InStr(C1, "="))
        C2 = Tête1 & Mid(C2, InStr(C2, "="))
    End Sub

    ''' <summary>
    ''' Écrit Ch dans l'objet texte n° Nb (rang dans ReportObjects) du rapport ; un autre objet à ce
    ''' rang reste tel quel.
    ''' </summary>
    Public Sub MetChDansItem(ByVal Ch As String, ByVal Nb As Integer, ByVal Report As Object)
        If TypeOf (Report.ReportDefinition.ReportObjects.Item(Nb)) Is CrystalDecisions.CrystalReports.Engine.TextObject Then
            Dim lblab As CrystalDecisions.CrystalReports.Engine.TextObject = Report.ReportDefinition.ReportObjects.Item(Nb)
            lblab.Text = Ch
        End If
    End Sub

    ''' <summary>La liste ListeTapisNo d'un écran de répartition.</summary>
    Private Function ListeTapis(ByVal frm As Form, ByVal No As Integer) As ListBox
        Return CType(frm.Controls.Find("ListeTapis" & No, True)(0), ListBox)
    End Function

    ''' <summary>
    ''' À l'ouverture d'un écran : retient son nombre de tapis et écrit la répartition de départ
    ''' sur disque.
    ''' </summary>
    Public Sub MiseEnPlaceDesSauvegardesSurDisque(ByVal frm As Form)
        Dim No As Integer = 1
        While frm.Controls.Find("ListeTapis" & No, True).Length > 0
            intNbTapis = No
            No += 1
        End While
        saveFich("c:\TestDispatch.txt")
    End Sub

    ''' <summary>Met à jour le nombre de tapis et le contenu de TabTapis1..n depuis les listes de l'écran.</summary>
    Public Sub MàJ_nbx_Tapis(ByVal frm As Form, ByVal n As Integer)
        intNbTapis = n
        For No As Integer = 1 To n
            Dim Tb As New List(Of String)
            For Each Item As Object In ListeTapis(frm, No).Items
                Tb.Add(Item.ToString())
            Next
            MetDansTabTapis(No, Tb.ToArray())
        Next
    End Sub

    ''' <summary>
    ''' Écrit la répartition en texte UTF-8 : le titre, puis pour chaque tapis son numéro, son temps
    ''' total et ses entrées. Le dossier manquant est créé (sous Mono, "c:\" est un dossier "c:" du
    ''' répertoire courant).
    ''' </summary>
    Public Sub saveFich(ByVal NomFich As String)
        Dim Lignes As New List(Of String)
        Lignes.Add(TitreDeLaCompétition)
        For No As Integer = 1 To intNbTapis
            Lignes.Add(If(Langue = "FR", "Tapis ", "Mat ") & No & " = " & strTempsTotalDeTab(TabTapis(No)))
            For Each Ch As String In TabTapis(No)
                If Ch IsNot Nothing Then Lignes.Add(Ch)
            Next
        Next
        System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(NomFich)))
        System.IO.File.WriteAllLines(NomFich, Lignes, New System.Text.UTF8Encoding(False))
    End Sub

    ''' <summary>
    ''' MouseDown d'un tapis NoTapis d'un écran de répartition, sur les champs de cet écran.
    ''' Bouton gauche : retient l'entrée sous la souris et la "drag box" autour du point, que
    ''' MouseMove doit quitter pour lancer le glisser-déposer. Bouton droit : le premier tapis
    ''' cliqué passe en Aqua, un clic droit sur un second tapis échange leurs contenus, puis
    ''' RecalcTapisXint (celui de l'écran) recalcule les tapis.
    ''' </summary>
    Public Sub ClicSurUnTapis(ByVal Liste As ListBox, ByVal e As MouseEventArgs, ByVal NoTapis As Integer,
                              ByRef indexOfItemUnderMouseToDrag As Integer, ByRef dragBoxFromMouseDown As Rectangle,
                              ByRef TransfertDroitEnCours As Boolean, ByRef CtrlSourceDeClicDroitOrigine As ListBox,
                              ByRef Tab1() As String, ByRef Tab2() As String, ByVal RecalcTapisXint As Action)
        intNOtapisEnCoursPendantDrag = NoTapis
        indexOfItemUnderMouseToDrag = Liste.IndexFromPoint(e.X, e.Y)
        dragBoxFromMouseDown = Rectangle.Empty
        If e.Button = MouseButtons.Right Then
            If Not TransfertDroitEnCours Then
                CtrlSourceDeClicDroitOrigine = Liste
                Liste.BackColor = Color.Aqua
                TransfertDroitEnCours = True
            Else
                Tab1 = New String(CtrlSourceDeClicDroitOrigine.Items.Count - 1) {}
                CtrlSourceDeClicDroitOrigine.Items.CopyTo(Tab1, 0)
                Tab2 = New String(Liste.Items.Count - 1) {}
                Liste.Items.CopyTo(Tab2, 0)
                CtrlSourceDeClicDroitOrigine.Items.Clear()
                CtrlSourceDeClicDroitOrigine.Items.AddRange(Tab2)
                Liste.Items.Clear()
                Liste.Items.AddRange(Tab1)
                CtrlSourceDeClicDroitOrigine.BackColor = Color.White
                TransfertDroitEnCours = False
                RecalcTapisXint()
            End If
        ElseIf e.Button = MouseButtons.Left AndAlso indexOfItemUnderMouseToDrag <> ListBox.NoMatches Then
            Dim dragSize As Size = SystemInformation.DragSize
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        End If
    End Sub

End Module
