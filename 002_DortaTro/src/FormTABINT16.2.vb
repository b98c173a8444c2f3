' Shows a 16-entrant elimination bracket with placings and keeps it in step with the shared gTab
' array, which the form reads on load and writes back after every bout and on close. On load, the
' 96 numbered text boxes are restored from gTab and the 16 entrants are refreshed from their own
' gTab slots. Any first-round pair with an empty side has its bout launched at once, and each
' pair's names go into the results table. Clicking a numbered label runs that bout, moves the
' winner and loser into later-round and placing boxes, and records the result. The four buttons
' handle printing, network sync and ranking printouts.
Partial Public Class FormTABINT16
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents LabRGC As System.Windows.Forms.Label

    ''' <summary>
    ''' Offset from an entrant box (1 to 16) to the box holding that entrant's three-character
    ''' suffix. For example, entrant box 1 pairs with box 50.
    ''' </summary>
    Const PlusPourIDCol1 As Integer = 49
    ''' DECLARATION VARIABLES
    Protected TABINT16AvanceText(,) As Integer
    ''' <summary>
    ''' Each row pairs a source control number (column 0) with a destination control number (column
    ''' 1) for the double-click copy.
    ''' </summary>
    Private TbDestDuDblClic(,) As Integer
    ''' <summary>
    ''' One row per bout, indexed by bout number minus 1. Columns hold the red name, the white name,
    ''' the winner, and "winner points / loser points".
    ''' </summary>
    Public TABINT16Rresults(,) As String
#Region "Form"
    ''' <summary>
    ''' The boxes must be copied into gTab before gTab is written to file, or the file would miss
    ''' the latest edits.
    ''' </summary>
    Private Sub FormTABINT16_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SauveMatchesTABINT16()
        SavegTabDnsFich()
    End Sub
    Private Sub FormTABINT16_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                ' F9 toggles the magnifier: it opens one if none is alive, otherwise it closes the
                ' existing one.
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    'Si aucun formulaire n'est affiche, en creer un nouveau
                    frmloupe = New FormLoupe
                    ' ShowDialog blocks until the magnifier is closed, so disposing right after it
                    ' is safe for this modal instance.
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    'Si un formulaire existe deja, l'activer
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select
        ' This is an exact comparison, so Alt held together with Ctrl or Shift does not trigger
        ' these shortcuts.
        If ModifierKeys = Keys.Alt Then
            Select Case e.KeyCode
                Case Keys.F
                    FusionAvecgPthFichCat()
                    ' Reloading re-reads every box from gTab so the merged data becomes visible.
                    FormTABINT16_Load(sender, e)
                Case Keys.E
                    CopieVers()
            End Select
        End If
    End Sub
    Private Sub FormTABINT16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while every box is rebuilt and is shown again at the end of the
        ' load.
        Me.Hide()
        Dim i, j, h As Integer
        Dim ctrl1, ctrl2 As Control
        Dim PositSplitTablo() As String

        ' The icon size is captured before the layout adjustment and reapplied to both the icon
        ' and the network button further down.
        Dim IPictPrintIcon As Integer = PictPrintIcon.Width
        Dim JPictPrintIcon As Integer = PictPrintIcon.Height

        AjusteAffichage128(Me)
        AfficheFinale = ""
        Me.Text = NomCat & " - " & Title
        EffaceCTRLTEXTES(Me)
        ' Restores all 96 boxes from gTab first; the entrant boxes are then overwritten from the
        ' entrant slots below.
        AfficheMatchesEnregistrésTABINT16()
        ChargegTabresults(TABINT16Rresults)
        j = 0

        ' Index 0 is left unused so that TabCtrls(j) matches control number j, for 1 to 96.
        ReDim TabCtrls(0)
        For j = 1 To 96
            ReDim Preserve TabCtrls(j)
            TabCtrls(j) = RenvoieCtrlTEXT(j, Me)
        Next
        '---oOo- RECUPERE LES RENCONTRES ENTRANTS

        h = 73
        ' Entrant j comes from gTab(73 + j), which is gTab(74) to gTab(89). For "MARTIN-CLUB", box
        ' j gets "MARTIN" and box j+49 gets "CLU". Text with no dash stays whole, and its suffix
        ' box keeps its restored value.
        For j = 1 To 16
            ctrl1 = RenvoieCtrlTEXT(j, Me)
            ctrl1.Text = gTab(h + j)
            PositSplitTablo = Split(ctrl1.Text, "-")
            If UBound(PositSplitTablo) > 0 Then
                RenvoieCtrlTEXT(j, Me).Text = PositSplitTablo(0)
                RenvoieCtrlTEXT(j + PlusPourIDCol1, Me).Text = Mid(PositSplitTablo(1), 1, 3)
            End If
        Next
        ''''----- TRAITE LE TOUR 2
        For j = 1 To 16 Step 2
            ctrl1 = RenvoieCtrlTEXT(j, Me)
            ctrl2 = RenvoieCtrlTEXT(j + 1, Me)
            ' An empty entrant is replaced by the dash placeholder, which the next loop treats as
            ' a missing opponent.
            If Trim(ctrl1.Text) = "" Then ctrl1.Text = "- - - - - - - - - - - - - - - - -"
            If Trim(ctrl2.Text) = "" Then ctrl2.Text = "- - - - - - - - - - - - - - - - -"
        Next
        For j = 1 To 16 Step 2
            ctrl1 = RenvoieCtrlTEXT(j, Me)
            ctrl2 = RenvoieCtrlTEXT(j + 1, Me)
            If ctrl1.Text = "- - - - - - - - - - - - - - - - -" Or ctrl2.Text = "- - - - - - - - - - - - - - - - -" Then
                ' Converts the odd box number into a bout number: j=1 gives 1, j=3 gives 2, j=15
                ' gives 8.
                i = CInt(Int(j / 2) + 1)
                LanceMatchRINo(i, Me, Me, TABINT16AvanceText)
            End If
        Next
        ' Rows 0 to 7 of the results table (bouts 1 to 8) take the two names of each first-round
        ' pair.
        For j = 1 To 16 Step 2
            ' Integer division maps box pairs to rows: boxes 1 and 2 go to row 0, and boxes 15 and
            ' 16 go to row 7.
            TABINT16Rresults((j - 1) \ 2, 0) = RenvoieCtrlTEXT(j, Me).Text
            TABINT16Rresults((j - 1) \ 2, 1) = RenvoieCtrlTEXT(j + 1, Me).Text
        Next
        '''' MET LE BOUTON IMPR A DROITE ET LE BOUTON RESEAU

        Dim Li As Integer = TextBox96.Left + TextBox96.Width
        ' Right-aligns the icon with TextBox96. For example, Left 700 and Width 100 give Li = 800,
        ' and an icon 40 wide is placed at Left 760.
        Dim Hi As Integer = Li - IPictPrintIcon
        PictPrintIcon.Width = IPictPrintIcon
        PictPrintIcon.Height = JPictPrintIcon
        ButRéseau.Width = IPictPrintIcon
        ButRéseau.Height = JPictPrintIcon
        PictPrintIcon.Left = Hi
        ButRéseau.Left = Hi
        TextBox93.Text = Title
        TextBox95.Text = NomCat
        TextBox94.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4))
        ' Str puts a leading space before positive numbers, so 16 entrants shows as "Nb= 16".
        TextBox96.Text = "Nb=" & Str(nConcurrents)
        Centre_Ctrl1_Ctrl2(Me, "ButRéseau", "PictPrintIcon", "LabRGC")

        Me.Show()
        TextBox1.Focus()
        TextBox1.SelectionLength = 0
    End Sub
    ''' <summary>
    ''' Fills row NoMatch-1 from the globals left by the last bout, so it must run after the match
    ''' routine and needs NoMatch of at least 1. Results go into gTab before the boxes are saved and
    ''' the file is written, so the file holds both.
    ''' </summary>
    Private Sub RangeDonDansTABINT16Rresults(ByVal NoMatch As Integer)

        TABINT16Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT16Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT16Rresults(NoMatch - 1, 2) = NomDuVainqueur
        TABINT16Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsDsgTab(TABINT16Rresults)
        SauveMatchesTABINT16()
        SavegTabDnsFich()
        ' When remote mode is on, each recorded bout also triggers a network sync.
        If RemoteActif Then FrmTempPublic2.BoutNetW()
    End Sub
    Private Sub AfficheMatchesEnregistrésTABINT16()
        Dim j As Integer = 0
        '''''DANS TakeRenc ÇA COMMENCE en TabMatchCol1(II+1)
        Dim AdresseTabMatchCol1 As Integer = 265
        j = 1
        For j = 1 To 96
            RenvoieCtrlTEXT(j, Me).Text = gTab(AdresseTabMatchCol1 + j)
        Next
    End Sub
    Private Sub SauveMatchesTABINT16()
        Dim j As Integer = 0
        '''''DANS TakeRenc ÇA COMMENCE en TabMatchCol1(II+1)
        Dim AdresseTabMatchCol1 As Integer = 265
        j = 1
        For j = 1 To 96
            gTab(AdresseTabMatchCol1 + j) = RenvoieCtrlTEXT(j, Me).Text
        Next
        ' Slots 1500 to 1507 store each placing as name-dash-suffix, the same shape as the entrant
        ' entries read on load.
        gTab(1500) = TextBox42.Text & "-" & TextBox66.Text  '' NOM et Pts DE LA FINALE
        gTab(1501) = TextBox43.Text & "-" & TextBox67.Text  '' NOM et Pts PETTE FINALE
        gTab(1502) = TextBox44.Text & "-" & TextBox68.Text '' NOM et Pts 1er DE LA DEMI 1 
        gTab(1503) = TextBox45.Text & "-" & TextBox69.Text '' NOM et Pts 1er DE LA DEMI 2 
        gTab(1504) = TextBox46.Text & "-" & TextBox70.Text '' NOM et Pts 2eme DE LA DEMI 1 
        gTab(1505) = TextBox47.Text & "-" & TextBox71.Text '' NOM et Pts 2eme DE LA DEMI 2 
        gTab(1506) = TextBox48.Text & "-" & TextBox72.Text '' NOM et Pts 1er DU QUART 1
        gTab(1507) = TextBox49.Text & "-" & TextBox73.Text '' NOM et Pts 2eme DU QUART 1
    End Sub

    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.DoubleClick, TextBox29.DoubleClick, TextBox28.DoubleClick, TextBox27.DoubleClick, TextBox26.DoubleClick, TextBox25.DoubleClick, TextBox24.DoubleClick, TextBox23.DoubleClick, TextBox22.DoubleClick, TextBox21.DoubleClick, TextBox20.DoubleClick, TextBox19.DoubleClick, TextBox18.DoubleClick, TextBox17.DoubleClick, TextBox16.DoubleClick, TextBox15.DoubleClick, TextBox14.DoubleClick, TextBox13.DoubleClick, TextBox12.DoubleClick, TextBox11.DoubleClick, TextBox10.DoubleClick, TextBox9.DoubleClick, TextBox8.DoubleClick, TextBox7.DoubleClick, TextBox6.DoubleClick, TextBox5.DoubleClick, TextBox4.DoubleClick, TextBox3.DoubleClick, TextBox2.DoubleClick, TextBox1.DoubleClick, TextBox38.DoubleClick, TextBox37.DoubleClick, TextBox36.DoubleClick, TextBox35.DoubleClick, TextBox34.DoubleClick, TextBox33.DoubleClick, TextBox32.DoubleClick, TextBox39.DoubleClick
        Dim i As Integer = 0
        Dim JjjJ As Integer = 0
        ' Every row whose source number matches the sender's number is applied, so one
        ' double-click can fill several destination boxes.
        For i = JjjJ To UBound(TbDestDuDblClic)
            If TbDestDuDblClic(i, 0) = SeulsLeschiffres(sender.name) Then RenvoieCtrlTEXT(TbDestDuDblClic(i, 1), Me).Text = sender.text
        Next
    End Sub
    Private Sub Lab1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab19.Click, Lab16.Click, Lab15.Click, Lab12.Click, Lab11.Click, Lab10.Click, Lab9.Click, Lab8.Click, Lab7.Click, Lab6.Click, Lab5.Click, Lab4.Click, Lab3.Click, Lab2.Click, Lab1.Click, Lab18.Click, Lab17.Click, Lab14.Click, Lab13.Click
        ' The number taken from the label's name is both the bout number and, minus 1, the results
        ' row used at the end.
        Dim nomControle As Integer = SeulsLeschiffres(sender.name)
        Select Case nomControle
            ' Only these cases set AfficheFinale. The quarter-final cases (13, 14) and the default
            ' case leave the value from an earlier click, and it is cleared to "" only on load.
            Case 9 'FIN1
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox25.Text = NomDuVainqueur
                TextBox32.Text = NomDuPerdant
            Case 10 'FIN2
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox26.Text = NomDuVainqueur
                TextBox33.Text = NomDuPerdant
            Case 11 'FIN3
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox27.Text = NomDuVainqueur
                TextBox34.Text = NomDuPerdant
            Case 12 'FIN4
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox28.Text = NomDuVainqueur
                TextBox35.Text = NomDuPerdant

            Case 15 '12eme
                AfficheFinale = TabLangCur(194)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox29.Text = NomDuVainqueur
                TextBox39.Text = NomDuPerdant
            Case 16 '34eme
                AfficheFinale = TabLangCur(194)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox30.Text = NomDuVainqueur
                TextBox37.Text = NomDuPerdant

            Case 19 'FIN
                AfficheFinale = TabLangCur(193)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox31.Text = NomDuVainqueur
                ' The final's winner and loser also fill the first two placing boxes, each with
                ' its suffix, which the save routine writes to gTab(1500) and gTab(1501).
                TextBox42.Text = NomDuVainqueur
                TextBox66.Text = strRecupèreEXT(NomDuVainqueur)
                TextBox43.Text = NomDuPerdant
                TextBox67.Text = strRecupèreEXT(NomDuPerdant)
            Case 17 '1erDemi1
                AfficheFinale = TabLangCur(196)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox40.Text = NomDuVainqueur
                TextBox44.Text = NomDuVainqueur
                TextBox68.Text = strRecupèreEXT(NomDuVainqueur)
                TextBox46.Text = NomDuPerdant
                TextBox70.Text = strRecupèreEXT(NomDuPerdant)
            Case 18 '1erDemi2
                AfficheFinale = TabLangCur(196)
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox41.Text = NomDuVainqueur
                TextBox45.Text = NomDuVainqueur
                TextBox69.Text = strRecupèreEXT(NomDuVainqueur)
                TextBox47.Text = NomDuPerdant
                TextBox71.Text = strRecupèreEXT(NomDuPerdant)
            Case 13 '1erQ1
                ' For these bouts only the loser takes a placing box, together with its suffix.
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox36.Text = NomDuVainqueur
                TextBox48.Text = NomDuPerdant
                TextBox72.Text = strRecupèreEXT(NomDuPerdant)
            Case 14 '2EMEQ1
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
                TextBox38.Text = NomDuVainqueur
                TextBox49.Text = NomDuPerdant
                TextBox73.Text = strRecupèreEXT(NomDuPerdant)
            Case Else
                LanceMatchINT(nomControle, Me, TABINT16AvanceText)
        End Select
        ' Runs for every label, including the default case, so each click is saved to gTab and to
        ' file.
        RangeDonDansTABINT16Rresults(nomControle)
    End Sub

    ''' <summary>
    ''' Returns the suffix of the first entrant box (1 to 16) whose text exactly equals Nm, or "" if
    ''' none matches. With duplicate names, the lowest box number wins.
    ''' </summary>
    Private Function strRecupèreEXT(ByVal Nm As String) As String
        Dim i As Integer = 0
        For i = 1 To 16
            If RenvoieCtrlTEXT(i, Me).Text = Nm Then Return RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text
        Next
        Return ""
    End Function

    Private Sub PictPrintIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        Cursor.Current = Cursors.WaitCursor
        Dim i As Integer = 0
        Dim tabTextes(0) As String
        ' Index 0 of tabTextes stays empty so the print routines receive box j at position j.
        For i = 1 To 96
            ReDim Preserve tabTextes(i)
            tabTextes(i) = RenvoieCtrlTEXT(i, Me).Text
        Next
        Select Case True
            ' Select Case True takes the first true case, so OpenOffice wins unless Word is
            ' forced. Because And does not short-circuit, the OpenOffice check always runs.
            Case boolIsInstalledOOo() And boolForceWord = False
                AfficheTABOOo(tabTextes, 16)
            Case boolIsInstalledWord()
                AfficheTABWORD(tabTextes, 16)
            Case Else
                MsgBox("Open Office and MS Word missing!")
        End Select
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        ' Nothing happens unless the form was opened in network mode. Otherwise it syncs, then
        ' reloads every box from gTab.
        If Not OuvertEnRéseau Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        FrmTempPublic2.BoutNetW()
        FormTABINT16_Load(sender, e)
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub LabRGC_MouseDown(sender As Object, e As MouseEventArgs) Handles LabRGC.MouseDown
        Dim i As Integer, J As Integer
        ' gTab(5) selects the printout: "1" uses ImprR, while "3" or "4" use ImprRjujitsu.
        If Moduletestparam.gTab(5) = "1" Then
            Dim dim1 As Integer = UBound(TABINT16Rresults, 1)
            Dim dim2 As Integer = UBound(TABINT16Rresults, 2)
            ' The results are copied into TabTemp before printing, and RestorePanel receives both
            ' the copy and the live table afterwards. The copy is made whatever button was
            ' pressed.
            ReDim TabTemp(dim1, dim2)
            For i = 0 To dim1
                For J = 0 To dim2
                    TabTemp(i, J) = TABINT16Rresults(i, J)
                Next
            Next
            ' MouseButtons is read through late binding and reports the buttons held at that
            ' moment, so only a left press prints.
            If sender.MouseButtons = MouseButtons.Left Then
                ImprR(Me, TABINT16AvanceText, Me, TABINT16AvanceText)
                RestorePanel(Me, TABINT16AvanceText, TabTemp, TABINT16Rresults, Me, TABINT16AvanceText)
            End If
        End If
        If (gTab(5) = "3" Or Moduletestparam.gTab(5) = "4") Then
            Dim dim1 As Integer = UBound(TABINT16Rresults, 1)
            Dim dim2 As Integer = UBound(TABINT16Rresults, 2)
            ReDim TabTemp(dim1, dim2)
            For i = 0 To dim1
                For J = 0 To dim2
                    TabTemp(i, J) = TABINT16Rresults(i, J)
                Next
            Next
            If sender.MouseButtons = MouseButtons.Left Then
                ImprRjujitsu(Me, TABINT16AvanceText, Me, TABINT16AvanceText)
                RestorePanel(Me, TABINT16AvanceText, TabTemp, TABINT16Rresults, Me, TABINT16AvanceText)
            End If
        End If
    End Sub
#End Region
End Class
