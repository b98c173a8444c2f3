' Shows a 64-slot draw with a matching code column, keeping its text boxes in step with the shared
' gTab array and the TABINT64Rresults table. On load it hides itself, fills boxes 1–287 from gTab,
' then overwrites slots 1–64 from another gTab range, splitting any "name-code" entry into the
' slot and its code box. It then copies the slot pairs into TABINT64Rresults and lays out the
' buttons before showing. A 10-second timer and the network button both refill the boxes from
' gTab, and each stored result is written back to gTab and saved.
Partial Public Class FormTABINT64
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offset from a slot box to its code box: slot 1 pairs with box 146 and slot 64 with box 209.
    ''' </summary>
    Private Const PlusPourIDCol1 As Integer = 145

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox

    Private Sub FormTABINT64_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        Dim DpX As Integer, DPy As Integer
        Dim MonCTRLTEXTE As Control
        Dim MonCTRLADV As Control
        Dim i As Integer, m As Integer
        Dim j As Integer

        'recup largeur / hauteur du bouton imprimante
        DpX = PictPrintIcon.Width
        DPy = PictPrintIcon.Height
        AjusteAffichage(Me)

        'Timer1 : durée saisie-résultat tout tableau confondu.
        RemoveHandler Timer1.Tick, AddressOf MyTimerEvent
        ' Removing the handler first keeps MyTimerEvent attached once, because ButRéseau_Click
        ' runs this load again.
        AddHandler Timer1.Tick, AddressOf MyTimerEvent
        Timer1.Interval = 10000 ' 10 secondes
        Timer1.Start()

        AfficheFinale = ""
        Me.Text = NomCat & " - " & Title

        'init présentation des tours de classements
        EffaceCTRLTEXTES(Me)

        ' Boxes 1–287 are filled here first, so the loop below overwrites only slots 1–64, reading
        ' slot i from gTab(73 + i).
        AfficheMatchesEnregistrésTABINT64()
        'charge données dans oTab 2D
        ChargegTabresults(TABINT64Rresults)

        'init tableau controles de la form
        ReDim TabCtrls(0) : For i = 1 To 288 : ReDim Preserve TabCtrls(i) : TabCtrls(i) = RenvoieCtrlTEXT(i, Me) : Next

        'transf gtab dans les colonnes X Nom / y Nom / vainqueur / X points / Z points
        m = 73 : For i = 1 To 64
            MonCTRLTEXTE = RenvoieCtrlTEXT(i, Me)
            MonCTRLTEXTE.Text = gTab(m + i)
            Dim TT() As String
            ' With "AB-CDEF", the slot keeps "AB" and its code box gets "CDE". Text without a dash
            ' stays whole and leaves the code box as it was.
            TT = Split(MonCTRLTEXTE.Text, "-")
            If UBound(TT) > 0 Then
                RenvoieCtrlTEXT(i, Me).Text = TT(0)
                RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text = Mid(TT(1), 1, 3)
            End If
        Next
        For i = 1 To 64 Step 2

            MonCTRLTEXTE = RenvoieCtrlTEXT(i, Me) : MonCTRLADV = RenvoieCtrlTEXT(i + 1, Me)
            ' Empty slots get a dash placeholder, which is then copied into TABINT64Rresults like
            ' any name.
            If Trim(MonCTRLTEXTE.Text) = "" Then MonCTRLTEXTE.Text = "- - - - - - - - - - - - - - - - -"
            If Trim(MonCTRLADV.Text) = "" Then MonCTRLADV.Text = "- - - - - - - - - - - - - - - - -"
        Next

        'recopie du gtab dans le TABINT64Rresults mis
        For i = 1 To 64 Step 2

            ' Row (i-1)\2 (bout (i+1)/2): column 0 holds slot i and column 1 holds slot i+1.
            TABINT64Rresults((i - 1) \ 2, 0) = RenvoieCtrlTEXT(i, Me).Text
            TABINT64Rresults((i - 1) \ 2, 1) = RenvoieCtrlTEXT(i + 1, Me).Text
        Next

        'formatage du bouton pour imprimer
        j = TextBox288.Left + TextBox288.Width
        ' Right-aligns the icon with TextBox288. With Left 600, Width 200 and an icon width of 32,
        ' the icon and the network button get Left 768.
        m = j - DpX
        ' Puts back the icon size read before AjusteAffichage(Me) and gives the network button the
        ' same size.
        PictPrintIcon.Width = DpX : PictPrintIcon.Height = DPy : ButRéseau.Width = DpX : ButRéseau.Height = DPy
        PictPrintIcon.Left = m : ButRéseau.Left = m


        TextBox285.Text = Title : TextBox287.Text = NomCat : TextBox286.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4)) : TextBox288.Text = "Nb=" & Str(nConcurrents)

        Me.Show() : TextBox1.Focus() : TextBox1.SelectionLength = 0

    End Sub


    ''' <summary>
    ''' NoMatch counts from 1, so match 1 is row 0. Column 3 holds the score as "winner / loser",
    ''' for example "12 / 8".
    ''' </summary>
    Private Sub RangeDonDansTABINT64Rresults(ByVal NoMatch As Integer)
        'rangement des résultats
        TABINT64Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT64Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT64Rresults(NoMatch - 1, 2) = NomDuVainqueur
        TABINT64Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant

        'sauvegarde des résultats pour réaffichés dns tous les cas
        SauveResultsDsgTab(TABINT64Rresults)

        SauveMatchesTABINT64() : SavegTabDnsFich()
    End Sub
    Private Sub AfficheMatchesEnregistrésTABINT64()
        Dim i As Integer
        Dim Premier As Integer


        Premier = 265

        ' Box i reads gTab(265 + i), so boxes 1–287 map to gTab(266) to gTab(552). Box 288 is not
        ' read here; the load sets it to the "Nb=" count.
        For i = 1 To 287 : RenvoieCtrlTEXT(i, Me).Text = gTab(Premier + i) : Next i


    End Sub
    Private Sub SauveMatchesTABINT64()
        Dim i As Integer
        Dim Premier As Integer

        Premier = 265

        ' Same mapping as the load, so the next load or timer tick shows these values again.
        For i = 1 To 287 : gTab(Premier + i) = RenvoieCtrlTEXT(i, Me).Text : Next i

        'conservation des noms des joueurs PT
        gTab(1500) = TextBox138.Text & "-" & TextBox210.Text
        gTab(1501) = TextBox139.Text & "-" & TextBox211.Text
        gTab(1502) = TextBox140.Text & "-" & TextBox212.Text
        gTab(1503) = TextBox141.Text & "-" & TextBox213.Text
        gTab(1504) = TextBox142.Text & "-" & TextBox214.Text
        gTab(1505) = TextBox143.Text & "-" & TextBox215.Text
        gTab(1506) = TextBox144.Text & "-" & TextBox216.Text
        gTab(1507) = TextBox145.Text & "-" & TextBox217.Text

    End Sub
    ''' <summary>
    ''' Returns the code box of the first slot among 1–64 whose text equals Nm exactly, or "" when
    ''' none matches.
    ''' </summary>
    Private Function strRecupèreEXT(ByVal Nm As String) As String
        Dim i As Integer
        For i = 1 To 64
            If RenvoieCtrlTEXT(i, Me).Text = Nm Then Return RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text
        Next
        Return ""
    End Function

    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        'ajoutée auj 06/07/2014
        If Not OuvertPourAjout Then Exit Sub
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor 'affiche un sablier 



        FrmTempPublic2.BoutNetW()

        ' Runs the whole load again to redisplay the form.
        FormTABINT64_Load(sender, e)

        System.Windows.Forms.Cursor.Current = Cursors.Default   'rétablit le curseur 
    End Sub
    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)

        ' Runs on every tick, about every 10 seconds, before the boxes are refilled from gTab.
        MetFichDansgTab(gPthFichCat)

        AfficheMatchesEnregistrésTABINT64()

        Refresh() : Me.Show()


    End Sub
End Class
