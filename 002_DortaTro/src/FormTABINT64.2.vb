' Drives a 64-entrant bracket screen whose text boxes, numbered 1 to 288, are reached by index
' through ModInit.RenvoieCtrlTEXT and mirrored to the shared gTab array at gTab(266) to gTab(552),
' with ranking pairs kept at gTab(1500) to gTab(1507). Load restores the saved boxes, rebuilds
' TabCtrls and fills the 64 entrant slots from gTab(74) to gTab(137). It pads empty slots with a
' dash placeholder, calls LanceMatchRINo for any first-round pair holding one, and seeds rows 0 to
' 31 of TABINT64Rresults. Clicking a numbered label runs LanceMatchINT for that match, copies
' winner and loser into later boxes, then RangeDonDansTABINT64Rresults records the row and
' persists gTab. Closing, reloading, printing and network refresh all reuse these same shared
' arrays.
Partial Public Class FormTABINT64
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared here so their DoubleClick events can be listed in TextBox1_DoubleClick; TextBox128
    ''' to TextBox135 receive the winners or losers that Lab1_Click writes for matches 57 to 64.
    ''' </summary>
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox288's right edge is the anchor Load uses to right-align PictPrintIcon and ButRéseau,
    ''' and the box itself shows the entrant count.
    ''' </summary>
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabRGC As System.Windows.Forms.Label

    ''' <summary>
    ''' Copies the screen into gTab first, so that SavegTabDnsFich, which runs second, sees the
    ''' updated values; reversing the two calls would pass it the previous gTab contents.
    ''' </summary>
    Private Sub FormTABINT64_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        SauveMatchesTABINT64()
        SavegTabDnsFich()

    End Sub

    Private Sub FormTABINT64_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form; every other key goes through the F9 test and then the Alt
        ' shortcuts below.
        Select Case e.KeyCode ' v2.7.4 //--> case Sinon
            Case Keys.Escape
                Me.Close()
            Case Else
                If e.KeyCode = Keys.F9 Then
                    ' F9 opens the magnifier modally; ShowDialog blocks until it closes and it is
                    ' then disposed, so the Else branch runs only when frmloupe still holds an
                    ' undisposed form.
                    If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                        frmloupe = New FormLoupe
                        frmloupe.ShowDialog()
                        frmloupe.Dispose()
                    Else
                        frmloupe.Close()
                        frmloupe.Dispose()
                    End If
                End If
                ' Control.ModifierKeys must equal Keys.Alt exactly, so Ctrl+Alt+F or Shift+Alt+E
                ' do nothing.
                Select Case Control.ModifierKeys
                    Case Keys.Alt
                        Select Case e.KeyCode
                            Case Keys.F
                                FusionAvecgPthFichCat()
                                ' Reruns the whole Load so the merged catalogue entries are placed
                                ' back into the entrant slots.
                                FormTABINT64_Load(sender, e) 'Pour réinsérer les Tab de Catalogue
                            Case Keys.E
                                CopieVers()
                        End Select
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Runs at startup and is called again from the Alt+F shortcut and ButRéseau_Click, so every
    ''' step overwrites rather than appends; the form is hidden while the boxes are rebuilt.
    ''' </summary>
    Private Sub FormTABINT64_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ix As Integer

        'v2.7.4 du 28092009 ******StdTailleButtons
        Dim wPictPrIc As Integer
        Dim hPictPrIc As Integer

        Dim CtrlTEXT1 As Control 'ok v4.00 - System.Windows.Forms.Control
        Dim CtrlTEXT2 As Control 'ok v4.00 - System.Windows.Forms.Control
        Dim NoM As Integer
        Dim AvecDBleTiretEntreNomEtCatégorie() As String
        Dim xCoordTextB As Integer
        Dim yOffset As Integer
        Dim nOffset As Integer

        Me.Hide()
        'v2.7.4 du 28092009 ********************** Largeur Boutton Imprimer et Réseau selon TextBox
        wPictPrIc = PictPrintIcon.Width
        ' The print icon's size is captured before AjusteAffichage128 runs and reapplied to both
        ' the icon and ButRéseau near the end of this method.
        hPictPrIc = PictPrintIcon.Height

        AjusteAffichage128(Me)
        AfficheFinale = ""
        Me.Text = NomCat & " - " & Title
        EffaceCTRLTEXTES(Me)
        ' Saved boxes are restored from gTab before the entrant slots are overwritten from the
        ' catalogue area further down, so slots 1 to 64 always end up coming from gTab(74) onward.
        AfficheMatchesEnregistrésTABINT64()
        ChargegTabresults(TABINT64Rresults) '2.8.4 REDECLARATION
        '2.8.5b    (Utile pour ModInit.RenvoieCtrlTEXT(InN)   InN en ( 0 To 290 )
        'MODIF DU 03092009 --------------pour pouvoir gérer gTab(.TabNum)
        '    AUTRE GESTION DES INDEX du TabCtrls()
        ' 1 - viennent les ctrls des Fenêtres et Matches A--[T]--B
        ReDim TabCtrls(0)
        ' TabCtrls is rebuilt from index 1 to 288 with index 0 left unused, growing by one with
        ' ReDim Preserve on each pass.
        For NoM = 1 To 288
            ReDim Preserve TabCtrls(NoM)
            TabCtrls(NoM) = ModInit.RenvoieCtrlTEXT(NoM, Me)
        Next
        ' With an offset of 73, slot 1 reads gTab(74) and slot 64 reads gTab(137).
        ix = 73
        ' 2 - les ctrls des Catalogues et Tirages C-[X]-D
        For NoM = 1 To 64  'MODIF DU 04092009 --------------divS/2 et +1
            CtrlTEXT1 = RenvoieCtrlTEXT(NoM, Me)
            CtrlTEXT1.Text = gTab(ix + NoM)
            AvecDBleTiretEntreNomEtCatégorie = Split(CtrlTEXT1.Text, "-")
            ' Only entries containing a hyphen are split: "Dupont-ABCDEF" puts "Dupont" in slot
            ' NoM and "ABC" in slot NoM + PlusPourIDCol1; any text after a second hyphen is
            ' ignored, and entries without one keep their full text.
            If UBound(AvecDBleTiretEntreNomEtCatégorie) > 0 Then
                ModInit.RenvoieCtrlTEXT(NoM, Me).Text =
                  AvecDBleTiretEntreNomEtCatégorie(0)
                ' ----------------------v2.8.5 pë CATEGORIES/CATALOGUES-----------------
                ModInit.RenvoieCtrlTEXT(NoM + PlusPourIDCol1, Me).Text =
                  Mid(AvecDBleTiretEntreNomEtCatégorie(1), 1, 3)
                ' -------------------------------------------------------------------------
            End If
        Next
        ' Empty or blank entrant slots get the dash placeholder, which the next loop uses to
        ' detect incomplete first-round pairs.
        For NoM = 1 To 64 Step 2
            CtrlTEXT1 = RenvoieCtrlTEXT(NoM, Me)
            CtrlTEXT2 = RenvoieCtrlTEXT(NoM + 1, Me)
            If Trim(CtrlTEXT1.Text) = "" Then
                CtrlTEXT1.Text = "- - - - - - - - - - - - - - - - -"
            End If
            If Trim(CtrlTEXT2.Text) = "" Then
                CtrlTEXT2.Text = "- - - - - - - - - - - - - - - - -"
            End If
        Next
        '***********************************************************
        '***********************************************************
        ' GESTION DES RÉPÉTITIONS -TRACAGE DES RECTANGLES-
        '***********************************************************
        '***********************************************************
        For NoM = 1 To 64 Step 2
            CtrlTEXT1 = RenvoieCtrlTEXT(NoM, Me)
            CtrlTEXT2 = RenvoieCtrlTEXT(NoM + 1, Me)
            If CtrlTEXT1.Text = "- - - - - - - - - - - - - - - - -" Or CtrlTEXT2.Text = "- - - - - - - - - - - - - - - - -" Then
                ' Maps the odd slot to its first-round match: NoM=1 gives Int(0.5)+1 = 1, NoM=3
                ' gives 2, NoM=63 gives 32.
                yOffset = Int(NoM / 2) + 1
                LanceMatchRINo(yOffset, Me, Me, TABINT64AvanceText)
            End If
        Next
        '***********************************************************
        For NoM = 1 To 64 Step 2
            ' Row (NoM-1)\2 holds the pair's two names, so slots 1 and 2 go to row 0 and slots 63
            ' and 64 to row 31; the placeholder text is stored as is.
            TABINT64Rresults((NoM - 1) \ 2, 0) = ModInit.RenvoieCtrlTEXT(NoM, Me).Text
            TABINT64Rresults((NoM - 1) \ 2, 1) = ModInit.RenvoieCtrlTEXT(NoM + 1, Me).Text
        Next
        '   ------------------------------------------------------------------------
        'v2.7.4 du 28092009 *********************Ajustement selon TextBox288.Left disponible
        xCoordTextB = TextBox288.Left + TextBox288.Width
        ' Aligns the icon's right edge with TextBox288's right edge, e.g. Left 500 and Width 100
        ' with an icon 40 wide gives a Left of 560.
        nOffset = xCoordTextB - wPictPrIc
        PictPrintIcon.Width = wPictPrIc
        PictPrintIcon.Height = hPictPrIc
        ButRéseau.Width = wPictPrIc
        ButRéseau.Height = hPictPrIc
        PictPrintIcon.Left = nOffset
        ButRéseau.Left = nOffset
        TextBox285.Text = Title
        TextBox287.Text = NomCat
        TextBox286.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4))
        ' Str adds a leading space for non-negative numbers, so 12 entrants display as "Nb= 12".
        TextBox288.Text = "Nb=" & Str(nConcurrents)  'Après sauvegarde
        'Changement le v2.7.4 du 03102009
        Centre_Ctrl1_Ctrl2(Me, "ButRéseau", "PictPrintIcon", "LabRGC")
        Me.Show()
        TextBox1.Focus()
        ' ------------v2.6 Inutile dsl---------------------------------
        TextBox1.SelectionLength = 0

    End Sub
    ''' <summary>
    ''' Stores one match's outcome in row NoMatch-1, so label 1 writes row 0; NoMatch is the label
    ''' number passed by Lab1_Click.
    ''' </summary>
    Private Sub RangeDonDansTABINT64Rresults(ByVal NoMatch As Integer)

        TABINT64Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT64Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT64Rresults(NoMatch - 1, 2) = NomDuVainqueur
        ' Score text joins the winner's and loser's points, e.g. 10 and 0 give "10 / 0".
        TABINT64Rresults(NoMatch - 1, 3) =
            PointsDuVainqueur & " / " & PointsDuPerdant

        ' Order matters: results go into gTab, then the screen boxes, then SavegTabDnsFich, so the
        ' save call gets both updates.
        SauveResultsDsgTab(TABINT64Rresults)
        SauveMatchesTABINT64()
        SavegTabDnsFich()

        'v2.8.2 du 30102009 Simulation du click sur le bouton BoutNetW
        If RemoteActif Then
            FrmTempPublic2.BoutNetW()
        End If


    End Sub
    Private Sub AfficheMatchesEnregistrésTABINT64()

        Dim ix As Integer 'Rappel des saisies de ScoreR précédentes
        Dim x As Integer
        ' Box x maps to gTab(265 + x), so boxes 1 to 287 use gTab(266) to gTab(552); box 288 is
        ' not restored and is rewritten by Load anyway.
        ix = 265
        '                 DU TAB     "TABINT64"
        For x = 1 To 287
            ' les CtrlTEXT de l'écrant de saisie:
            ' pour REPÊCHAGE des SCORES
            ModInit.RenvoieCtrlTEXT(x, Me).Text = gTab(ix + x)
        Next

    End Sub
    Private Sub SauveMatchesTABINT64()
        '------------------------------------------------------------------------------
        Dim ix As Integer 'Rappel des saisies de ScoreR précédentes
        Dim x As Integer
        ' Must use the same offset and range as AfficheMatchesEnregistrésTABINT64, or saved boxes
        ' would reload into the wrong places.
        ix = 265
        '                 DU TAB     "TABINT64"
        For x = 1 To 287
            ' les CtrlTEXT de l'écrant de saisie:
            ' pour REPÊCHAGE des SCORES
            gTab(ix + x) = ModInit.RenvoieCtrlTEXT(x, Me).Text
            ' index in the Table: ix + x
            ' index in the Boite: x
        Next
        ' ajouts TABINT64   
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
    ''' Copies the double-clicked box's text into every box that TbDestDuDblClic lists for it; boxes
    ''' 127 and 136 onward are not wired here.
    ''' </summary>
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, TextBox26.DoubleClick, TextBox27.DoubleClick, TextBox28.DoubleClick, TextBox29.DoubleClick, TextBox30.DoubleClick, TextBox31.DoubleClick, TextBox32.DoubleClick, TextBox33.DoubleClick, TextBox34.DoubleClick, TextBox35.DoubleClick, TextBox36.DoubleClick, TextBox37.DoubleClick, TextBox38.DoubleClick, TextBox39.DoubleClick, TextBox40.DoubleClick, TextBox41.DoubleClick, TextBox42.DoubleClick, TextBox43.DoubleClick, TextBox44.DoubleClick, TextBox45.DoubleClick, TextBox46.DoubleClick, TextBox47.DoubleClick, TextBox48.DoubleClick, TextBox49.DoubleClick, TextBox50.DoubleClick, TextBox51.DoubleClick, TextBox52.DoubleClick, TextBox53.DoubleClick, TextBox54.DoubleClick, TextBox55.DoubleClick, TextBox56.DoubleClick, TextBox57.DoubleClick, TextBox58.DoubleClick, TextBox59.DoubleClick, TextBox60.DoubleClick, TextBox61.DoubleClick, TextBox62.DoubleClick, TextBox63.DoubleClick, TextBox64.DoubleClick, TextBox65.DoubleClick, TextBox66.DoubleClick, TextBox67.DoubleClick, TextBox68.DoubleClick, TextBox69.DoubleClick, TextBox70.DoubleClick, TextBox71.DoubleClick, TextBox72.DoubleClick, TextBox73.DoubleClick, TextBox74.DoubleClick, TextBox75.DoubleClick, TextBox76.DoubleClick, TextBox77.DoubleClick, TextBox78.DoubleClick, TextBox79.DoubleClick, TextBox80.DoubleClick, TextBox81.DoubleClick, TextBox82.DoubleClick, TextBox83.DoubleClick, TextBox84.DoubleClick, TextBox85.DoubleClick, TextBox86.DoubleClick, TextBox87.DoubleClick, TextBox88.DoubleClick, TextBox89.DoubleClick, TextBox90.DoubleClick, TextBox91.DoubleClick, TextBox92.DoubleClick, TextBox93.DoubleClick, TextBox94.DoubleClick, TextBox95.DoubleClick, TextBox96.DoubleClick, TextBox97.DoubleClick, TextBox98.DoubleClick, TextBox99.DoubleClick, TextBox100.DoubleClick, TextBox101.DoubleClick, TextBox102.DoubleClick, TextBox103.DoubleClick, TextBox104.DoubleClick, TextBox105.DoubleClick, TextBox106.DoubleClick, TextBox107.DoubleClick, TextBox108.DoubleClick, TextBox109.DoubleClick, TextBox110.DoubleClick, TextBox111.DoubleClick, TextBox112.DoubleClick, TextBox113.DoubleClick, TextBox114.DoubleClick, TextBox115.DoubleClick, TextBox116.DoubleClick, TextBox117.DoubleClick, TextBox118.DoubleClick, TextBox119.DoubleClick, TextBox120.DoubleClick, TextBox121.DoubleClick, TextBox122.DoubleClick, TextBox123.DoubleClick, TextBox124.DoubleClick, TextBox125.DoubleClick, TextBox126.DoubleClick, TextBox134.DoubleClick, TextBox133.DoubleClick, TextBox132.DoubleClick, TextBox131.DoubleClick, TextBox130.DoubleClick, TextBox129.DoubleClick, TextBox128.DoubleClick, TextBox135.DoubleClick
        Dim x As Integer = 0
        ' UBound with no dimension gives the first dimension's bound; there is no Exit For, so one
        ' source can feed several destination rows.
        For x = 0 To UBound(TbDestDuDblClic)
            If TbDestDuDblClic(x, 0) = SeulsLeschiffres(sender.name) Then
                ModInit.RenvoieCtrlTEXT(TbDestDuDblClic(x, 1), Me).Text = sender.text
            End If
        Next

    End Sub

    Private Sub Lab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab1.Click, Lab2.Click, Lab3.Click, Lab4.Click, Lab5.Click, Lab6.Click, Lab7.Click, Lab8.Click, Lab9.Click, Lab10.Click, Lab11.Click, Lab12.Click, Lab13.Click, Lab14.Click, Lab15.Click, Lab16.Click, Lab17.Click, Lab18.Click, Lab19.Click, Lab20.Click, Lab21.Click, Lab22.Click, Lab23.Click, Lab24.Click, Lab25.Click, Lab26.Click, Lab27.Click, Lab28.Click, Lab29.Click, Lab30.Click, Lab31.Click, Lab32.Click, Lab33.Click, Lab34.Click, Lab35.Click, Lab36.Click, Lab37.Click, Lab38.Click, Lab39.Click, Lab40.Click, Lab41.Click, Lab42.Click, Lab43.Click, Lab44.Click, Lab45.Click, Lab46.Click, Lab47.Click, Lab48.Click, Lab49.Click, Lab50.Click, Lab51.Click, Lab52.Click, Lab53.Click, Lab54.Click, Lab55.Click, Lab56.Click, Lab57.Click, Lab58.Click, Lab59.Click, Lab60.Click, Lab63.Click, Lab64.Click, Lab67.Click, Lab66.Click, Lab65.Click, Lab62.Click, Lab61.Click

        ' The value SeulsLeschiffres returns for the label name selects both the match and the
        ' result row later written by RangeDonDansTABINT64Rresults.
        Dim NoLab As Integer = SeulsLeschiffres(sender.name)
        Select Case NoLab  'v2.8.4 REDECLARATION de tous les TABs de Catalogues
            ' Matches 57 to 60 set the heading from TabLangCur(195), then read NomDuVainqueur and
            ' NomDuPerdant after LanceMatchINT returns and copy them to the next-round boxes.
            Case 57
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox121.Text = NomDuVainqueur
                TextBox128.Text = NomDuPerdant
            Case 58
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox122.Text = NomDuVainqueur
                TextBox129.Text = NomDuPerdant
            Case 59
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox123.Text = NomDuVainqueur
                TextBox130.Text = NomDuPerdant
            Case 60
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox124.Text = NomDuVainqueur
                TextBox131.Text = NomDuPerdant
            ' Matches 63 and 64 use heading TabLangCur(194) and put losers in TextBox135 and
            ' TextBox133.
            Case 63
                AfficheFinale = TabLangCur(194)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox125.Text = NomDuVainqueur
                TextBox135.Text = NomDuPerdant
            Case 64
                AfficheFinale = TabLangCur(194)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox126.Text = NomDuVainqueur
                TextBox133.Text = NomDuPerdant
            ' Match 67 also fills the ranking pair boxes 138/210 and 139/211 that
            ' SauveMatchesTABINT64 writes to gTab(1500) and gTab(1501).
            Case 67 ' 3 ème & 4ème
                AfficheFinale = TabLangCur(193)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox127.Text = NomDuVainqueur
                'CONCURRENTS
                TextBox138.Text = NomDuVainqueur
                'Nom-Prénom
                TextBox210.Text = strRecupèreEXT(NomDuVainqueur)
                '------------------------------------------------------
                TextBox139.Text = NomDuPerdant
                TextBox211.Text = strRecupèreEXT(NomDuPerdant)
            ' Matches 65 and 66 share heading TabLangCur(196) and fill ranking pairs 140/212 with
            ' 142/214 and 141/213 with 143/215.
            Case 65 ' Shiai 2 A
                AfficheFinale = TabLangCur(196)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox136.Text = NomDuVainqueur
                'CONCURRENTS
                TextBox140.Text = NomDuVainqueur
                '------------------------------------------------------
                TextBox212.Text = strRecupèreEXT(NomDuVainqueur)
                '------------------------------------------------------
                TextBox142.Text = NomDuPerdant
                '------------------------------------------------------
                TextBox214.Text = strRecupèreEXT(NomDuPerdant)
                '-----------------------------------------------------
            Case 66 ' Shiai 2 B
                AfficheFinale = TabLangCur(196)
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox137.Text = NomDuVainqueur
                'CONCURRENTS
                TextBox141.Text = NomDuVainqueur
                '------------------------------------------------------
                TextBox213.Text = strRecupèreEXT(NomDuVainqueur)
                '------------------------------------------------------
                TextBox143.Text = NomDuPerdant
                '------------------------------------------------------
                TextBox215.Text = strRecupèreEXT(NomDuPerdant)
            ' Matches 61 and 62 leave AfficheFinale unchanged, so it keeps whatever the previous
            ' branch or Load last set.
            Case 61 ' 1/8 TOP
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox132.Text = NomDuVainqueur
                '------------------------------------------------------
                TextBox144.Text = NomDuPerdant
                TextBox216.Text = strRecupèreEXT(NomDuPerdant)
            Case 62 ' 1/4
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
                TextBox134.Text = NomDuVainqueur
                '------------------------------------------------------
                TextBox145.Text = NomDuPerdant
                TextBox217.Text = strRecupèreEXT(NomDuPerdant)
            ' All other labels only run the match, with no copy to later boxes.
            Case Else ' v4.00 - (v3.8.0) GENERER VICTOIRE/PERTE --> Tableau CatégoriesEtPoints = TABLEAU CATEGORIES TRIEES
                'v3.8.0 --------------SUB DÉPLACÉE VERS LANCEMATCHINT
                LanceMatchINT(NoLab, Me, TABINT64AvanceText)
        End Select
        ' Every label, whichever branch ran, ends by recording and saving its result.
        RangeDonDansTABINT64Rresults(NoLab)

    End Sub
    ''' <summary>
    ''' Returns the companion text stored PlusPourIDCol1 slots after the entrant whose slot text
    ''' equals Nm.
    ''' </summary>
    Private Function strRecupèreEXT(ByVal Nm As String) As String

        '***********************************************************
        'Fonction utilisée POUR SHIAI n°2
        '***********************************************************
        'ATTENTION via ROTATION (Boite+1)=(IDofBoite+12) 
        Dim ix As Integer
        strRecupèreEXT = ""
        For ix = 1 To 64
            ' Exact, case-sensitive match on slots 1 to 64; the first match wins when names
            ' repeat, and "" is returned when none match.
            If ModInit.RenvoieCtrlTEXT(ix, Me).Text = Nm Then
                strRecupèreEXT = RenvoieCtrlTEXT(ix + PlusPourIDCol1, Me).Text
                Exit For
            End If
        Next
    End Function
    Private Sub PictPrintIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        ' ------------------------------------------------------------
        ' ------------------------------------------------------------
        ' DIRECT RAPIDE VERS TABWORD: 
        ' APRES REMPLISSAGE DES FICHE ET GDOCP
        ' ------------------------------------------------------------
        ' ------------------------------------------------------------

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Element 0 is left unset, so indices 1 to 288 line up with box numbers for the export
        ' routines.
        Dim AriTransfèreBornéEn128(0) As String

        Dim TInt As Integer
        For TInt = 1 To 288
            ReDim Preserve AriTransfèreBornéEn128(TInt)
            AriTransfèreBornéEn128(TInt) = RenvoieCtrlTEXT(TInt, Me).Text
        Next
        '---------------------------------------------------------------v2.8.0 du 13102009
        Select Case True
            ' And evaluates both sides, so boolIsInstalledOOo runs even when boolForceWord is set.
            Case boolIsInstalledOOo() And Not boolForceWord
                AfficheTABOOo(AriTransfèreBornéEn128, 64)
            Case boolIsInstalledWord()
                AfficheTABWORD(AriTransfèreBornéEn128, 64)
            Case Else
                MsgBox("Open Office and MS Word missing!")
        End Select
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButRéseau.Click

        ' Does nothing unless the form was opened in network mode.
        If Not OuvertEnRéseau Then
            Exit Sub
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        FrmTempPublic2.BoutNetW()
        ' Reloads the whole screen after the network action so the boxes and results reflect the
        ' refreshed gTab.
        FormTABINT64_Load(sender, e)
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub LabRGC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabRGC.MouseDown

        Dim xx As Integer
        Dim yy As Integer
        ' gTab(5) selects the print layout: "1" uses ImprR, "3" or "4" use ImprRjujitsu, and any
        ' other value prints nothing.
        If gTab(5) = "1" Then
            ' @@@@@ LIGNES (AVANCE VERTICALE EN CHAMPION)
            'v2.8.0 ---------------------- IMPRESSION MATRICIELLE EPSON -----------
            '020709 ------------------------------------------------------------
            ' RESULTATS : réaffectation des résultats (Ici pour BoardWidth=1)
            '020709 on gère la surface pour une Fenêtre d'avance verticale dans TabTemp

            ReDim TabTemp(UBound(TABINT64Rresults, 1), UBound(TABINT64Rresults, 2))
            For xx = 0 To UBound(TABINT64Rresults, 1)
                For yy = 0 To UBound(TABINT64Rresults, 2)
                    TabTemp(xx, yy) = TABINT64Rresults(xx, yy)
                Next
            Next
            ' Reads the mouse buttons held at this moment through the late-bound sender; printing
            ' runs only for the left button, though the snapshot is taken regardless.
            Select Case sender.MouseButtons
                Case System.Windows.Forms.MouseButtons.Left
                    ImprR(Me, TABINT64AvanceText, Me, TABINT64AvanceText)
                    RestorePanel(Me, TABINT64AvanceText, TabTemp, TABINT64Rresults, Me, TABINT64AvanceText)
            End Select
        End If
        ' Same snapshot, print and restore sequence as above, but through ImprRjujitsu.
        If gTab(5) = "3" Or gTab(5) = "4" Then
            ' @@@@@ COLONNES (AVANCE HORIZONTALE EN JUJITSU)
            'v2.8.0 ---------------------- IMPRESSION MATRICIELLE EPSON -----------
            '020709 ------------------------------------------------------------
            ReDim TabTemp(UBound(TABINT64Rresults, 1), UBound(TABINT64Rresults, 2))
            'RESULTATS : réaffectation des résultats (Ici pour BoardWidth=1)
            For xx = 0 To UBound(TABINT64Rresults, 1)
                For yy = 0 To UBound(TABINT64Rresults, 2)
                    TabTemp(xx, yy) = TABINT64Rresults(xx, yy)
                Next
            Next
            Select Case sender.MouseButtons
                Case System.Windows.Forms.MouseButtons.Left
                    ImprRjujitsu(Me, TABINT64AvanceText, Me, TABINT64AvanceText)
                    RestorePanel(Me, TABINT64AvanceText, TabTemp, TABINT64Rresults, Me, TABINT64AvanceText)
            End Select
        End If

    End Sub 'LabRGC_MouseDown

End Class 'FormTABINT64
