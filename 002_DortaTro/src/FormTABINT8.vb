' Displays and runs an eight-competitor bracket of eleven matches on a form whose text boxes are
' numbered 1 to 64. On load, the boxes are refilled from the shared gTab array: saved boxes come
' from 266–329 and entrants from 74–81. Empty entry pairs get a placeholder and trigger
' LanceMatchRINo, and the first-round pairs are copied into TABINT8Rresults. Clicking a match
' label runs LanceMatchINT with the TABINT8AvanceText routing table and writes the winner and
' loser into later boxes, and RangeDonDansTABINT8Rresults then records the result and writes gTab
' to file. Closing the form saves the boxes again.
Imports ADODB
Imports DortaTro.ModLangages
Imports DortaTro.Moduletestparam
Imports DortaTro.ModuleAffichage
Imports DortaTro.ModOptions

Public Class FormTABINT8
    ''' <summary>
    ''' Offset from an entrant box to its suffix box: the three-character suffix of TextBox1 lives
    ''' in TextBox34, and that of TextBox8 in TextBox41.
    ''' </summary>
    Const PlusPourIDCol1 = 33
   ''' <summary>
   ''' One row per match, indexed by match number minus one: the two boxes that meet, the box
   ''' receiving the winner, a number from 50 to 60, and the box receiving the loser (0 when the
   ''' loser goes nowhere). Row 0 {1,2,9,50,16} sends the winner of TextBox1 against TextBox2 to
   ''' TextBox9 and the loser to TextBox16, as case 1 of Lab1_Click does.
   ''' </summary>
   Protected TABINT8AvanceText(,) As Integer = {{1, 2, 9, 50, 16}, {3, 4, 10, 51, 17}, {5, 6, 11, 52, 18}, {7, 8, 12, 53, 19}, {16, 17, 20, 57, 0}, {18, 19, 22, 58, 0}, {9, 10, 13, 54, 23}, {11, 12, 14, 55, 21}, {20, 21, 24, 59, 0}, {22, 23, 25, 60, 0}, {13, 14, 15, 56, 0}}
    ''' <summary>
    ''' Pairs of source box number and destination box number for a double click; double-clicking
    ''' TextBox3, for example, copies its text into TextBox10.
    ''' </summary>
    Private TbDestDuDblClic(,) As Integer = {{1, 9}, {2, 9}, {3, 10}, {4, 10}, {5, 11}, {6, 11}, {7, 12}, {8, 12}, {9, 13}, {10, 13}, {11, 14}, {12, 14}, {13, 15}, {14, 15}, {16, 20}, {17, 20}, {18, 22}, {19, 22}, {20, 24}, {21, 24}, {22, 25}, {23, 25}}
    ''' <summary>
    ''' Results per match in row NoMatch-1 (rows 0 to 10 are used out of 12): red name, white name,
    ''' winner, and "winner points / loser points".
    ''' </summary>
    Public TABINT8Rresults(11, 3) As String

    ''' <summary>
    ''' Box contents are copied into gTab before gTab is written to file, so this order matters.
    ''' </summary>
    Private Sub FormTABINT8_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        SauveMatchesTABINT8()
        SavegTabDnsFich()
    End Sub
    ''' <summary>
    ''' Escape closes the form, and F9 opens the magnifier modally or closes it if already open.
    ''' Alt+F runs FusionAvecgPthFichCat and then reloads the form from gTab; Alt+E calls CopieVers.
    ''' </summary>
    Private Sub FormTABINT8_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp

        Dim key = e.KeyCode

        If key = Keys.Escape Then
            Me.Close()
            Exit Sub
        End If

        If key = Keys.F9 Then
            If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                frmloupe = New FormLoupe
                frmloupe.ShowDialog()
                frmloupe.Dispose()
            Else
                frmloupe.Close()
                frmloupe.Dispose()
            End If
        End If

        ' Alt
        Select Case ModifierKeys
            ' Only the bare Alt modifier matches here, so Ctrl+Alt or Shift+Alt combinations fall
            ' through.
            Case Keys.Alt
                Select Case e.KeyCode
                    Case Keys.F
                        FusionAvecgPthFichCat()
                        FormTABINT8_Load(sender, e)
                    Case Keys.E
                        CopieVers()
                End Select
        End Select

    End Sub

    Private Sub FormTABINT8_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim Wi, Ct, iii, PosX, PosY, NextPosY, PosXPrint As Integer
        ' The form stays hidden while the boxes are rebuilt and is shown again at the end, since
        ' this handler is also reused as a refresh by Alt+F and the network button.
        Me.Hide()
        ' The icon size is read before AjusteAffichage128 rescales the form and is restored
        ' afterwards, so both buttons keep this size.
        Wi = PictPrintIcon.Width
        PosY = PictPrintIcon.Height

        AjusteAffichage128(Me)
        AfficheFinale = ""
        Me.Text = NomCat & " - " & Title
        EffaceCTRLTEXTES(Me)
        ' Saved boxes are loaded first; the entrant loop below then overwrites boxes 1 to 8.
        AfficheMatchesEnregistrésTABINT8()
        ChargegTabresults(TABINT8Rresults)


        Dim sep As String()
        Ct = 0

        ReDim TabCtrls(0)
        ' TabCtrls(1..64) maps box numbers to controls; index 0 is unused.
        For Ct = 1 To 64
            ReDim Preserve TabCtrls(Ct)
            TabCtrls(Ct) = RenvoieCtrlTEXT(Ct, Me)
        Next

        Dim CtAddrTextBox As Integer
        CtAddrTextBox = 73
        ' Entrants are stored as "name-suffix": the name goes to TextBox1..8 and up to three
        ' characters after the first dash go to TextBox34..41. An entry without a dash is left
        ' whole.
        For Ct = 1 To 8
            RenvoieCtrlTEXT(Ct, Me).Text = gTab(CtAddrTextBox + Ct)
            sep = Split(RenvoieCtrlTEXT(Ct, Me).Text, "-")
            If UBound(sep) > 0 Then
                RenvoieCtrlTEXT(Ct, Me).Text = sep(0)
                RenvoieCtrlTEXT(Ct + PlusPourIDCol1, Me).Text = Mid(sep(1), 1, 3)
            End If
        Next

        ' Empty entrant boxes get the dash placeholder so that a missing entrant can be detected
        ' by the next loop.
        For Ct = 1 To 8 Step 2
            Dim TBx1 As Control = RenvoieCtrlTEXT(Ct, Me)
            Dim TBx2 As Control = RenvoieCtrlTEXT(Ct + 1, Me)
            If (Trim(TBx1.Text) = "") Then TBx1.Text = "- - - - - - - - - - - - - - - - -"
            If (Trim(TBx2.Text) = "") Then TBx2.Text = "- - - - - - - - - - - - - - - - -"
        Next

        For Ct = 1 To 8 Step 2
            Dim TBx1 As Control = RenvoieCtrlTEXT(Ct, Me)
            Dim TBx2 As Control = RenvoieCtrlTEXT(Ct + 1, Me)
            If (TBx1.Text = "- - - - - - - - - - - - - - - - -") Or (TBx2.Text = "- - - - - - - - - - - - - - - - -") Then
                ' Ct values 1, 3, 5 and 7 give pairs 1 to 4 (Int(0.5)+1 = 1, Int(3.5)+1 = 4); any
                ' pair holding a placeholder is handed to LanceMatchRINo.
                iii = Int(Ct / 2) + 1
                LanceMatchRINo(iii, Me, Me, TABINT8AvanceText)
            End If
        Next

        For Ct = 1 To 8 Step 2
            ' (Ct-1)\2 maps the pairs to rows 0 to 3, which are the first-round matches.
            TABINT8Rresults((Ct - 1) \ 2, 0) = RenvoieCtrlTEXT(Ct, Me).Text
            TABINT8Rresults((Ct - 1) \ 2, 1) = RenvoieCtrlTEXT(Ct + 1, Me).Text
        Next

        ' Both buttons are right-aligned to the right edge of TextBox64.
        PosXPrint = TextBox64.Left + TextBox64.Width
        PosX = PosXPrint - Wi

        PictPrintIcon.Width = Wi
        PictPrintIcon.Height = PosY
        ButRéseau.Width = Wi
        ButRéseau.Height = PosY

        PictPrintIcon.Left = PosX
        ButRéseau.Left = PosX

        TextBox61.Text = Title
        ' gTab(4) is converted for display by AAAAMMJJHHMMSSVersDateSys.
        TextBox62.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4))
        TextBox63.Text = NomCat
        TextBox64.Text = "Nb=" + Str(nConcurrents)

        Centre_Ctrl1_Ctrl2(Me, "ButRéseau", "PictPrintIcon", "LabRGC")

        Me.Show()
        TextBox1.Focus()
        TextBox1.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Stores the current match globals in row NoMatch-1, then saves the results, the boxes and the
    ''' file in that order; when RemoteActif is set, it also calls BoutNetW.
    ''' </summary>
    Private Sub RangeDonDansTABINT8Rresults(ByVal NoMatch As Integer)
        TABINT8Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT8Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT8Rresults(NoMatch - 1, 2) = NomDuVainqueur
        TABINT8Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsDsgTab(TABINT8Rresults)
        SauveMatchesTABINT8()
        SavegTabDnsFich()
        If RemoteActif Then
            FrmTempPublic2.BoutNetW()
        End If
    End Sub

    Private Sub AfficheMatchesEnregistrésTABINT8()
        Dim Ct As Integer = 0
        ' Boxes 1..64 map to gTab(266..329); SauveMatchesTABINT8 uses the same offset so the two
        ' stay in step.
        Dim Punaise As Integer = 265

        For Ct = 1 To 64
            RenvoieCtrlTEXT(Ct, Me).Text = gTab(Punaise + Ct)
        Next
    End Sub
    Private Sub SauveMatchesTABINT8()
        Dim Ct As Integer = 0
        Dim Punaise As Integer = 265

        For Ct = 1 To 64
            gTab(Punaise + Ct) = RenvoieCtrlTEXT(Ct, Me).Text
        Next


        ' Ranking rows TextBox26..33 are saved with their suffixes from TextBox42..49 as
        ' "name-suffix" in gTab(1500..1507).
        gTab(1500) = TextBox26.Text + "-" + TextBox42.Text
        gTab(1501) = TextBox27.Text + "-" + TextBox43.Text
        gTab(1502) = TextBox28.Text + "-" + TextBox44.Text
        gTab(1503) = TextBox29.Text + "-" + TextBox45.Text
        gTab(1504) = TextBox30.Text + "-" + TextBox46.Text
        gTab(1505) = TextBox31.Text + "-" + TextBox47.Text
        gTab(1506) = TextBox32.Text + "-" + TextBox48.Text
        gTab(1507) = TextBox33.Text + "-" + TextBox49.Text


    End Sub
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.DoubleClick, TextBox8.DoubleClick, TextBox7.DoubleClick, TextBox6.DoubleClick, TextBox5.DoubleClick, TextBox4.DoubleClick, TextBox3.DoubleClick, TextBox2.DoubleClick, TextBox1.DoubleClick, TextBox16.DoubleClick, TextBox14.DoubleClick, TextBox13.DoubleClick, TextBox12.DoubleClick, TextBox11.DoubleClick, TextBox10.DoubleClick, TextBox20.DoubleClick, TextBox19.DoubleClick, TextBox18.DoubleClick, TextBox17.DoubleClick, TextBox23.DoubleClick, TextBox22.DoubleClick, TextBox21.DoubleClick
        ' The number in the sender's name is looked up in TbDestDuDblClic, and every matching
        ' row's destination box receives the sender's text.
        Dim Ct As Integer = 0

        For Ct = 0 To UBound(TbDestDuDblClic, 1)
            If TbDestDuDblClic(Ct, 0) = SeulsLeschiffres(sender.name) Then
                RenvoieCtrlTEXT(TbDestDuDblClic(Ct, 1), Me).Text = sender.text
            End If
        Next
    End Sub
    Private Sub Lab1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab11.Click, Lab10.Click, Lab9.Click, Lab8.Click, Lab7.Click, Lab6.Click, Lab5.Click, Lab4.Click, Lab3.Click, Lab2.Click, Lab1.Click
        ' The label number is the match number and selects the row in TABINT8AvanceText. Each case
        ' sets the AfficheFinale caption, runs the match, then places the winner and loser; boxes
        ' 26 to 33 form the ranking, paired with suffixes from strRecupèreEXT.
        Dim lbNoDuMatch As Integer = SeulsLeschiffres(sender.name)

        Select Case lbNoDuMatch
            Case 1
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox9.Text = NomDuVainqueur
                TextBox16.Text = NomDuPerdant

            Case 2
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox10.Text = NomDuVainqueur
                TextBox17.Text = NomDuPerdant

            Case 3
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox11.Text = NomDuVainqueur
                TextBox18.Text = NomDuPerdant

            Case 4
                AfficheFinale = TabLangCur(195)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox12.Text = NomDuVainqueur
                TextBox19.Text = NomDuPerdant

            Case 7
                AfficheFinale = TabLangCur(194)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox13.Text = NomDuVainqueur
                TextBox23.Text = NomDuPerdant

            Case 8
                AfficheFinale = TabLangCur(194)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox14.Text = NomDuVainqueur
                TextBox21.Text = NomDuPerdant

            Case 11
                ' Match 11: the winner goes to TextBox15 and the first ranking row, and the loser
                ' to the second ranking row.
                AfficheFinale = TabLangCur(193)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox15.Text = NomDuVainqueur
                TextBox26.Text = NomDuVainqueur
                TextBox42.Text = strRecupèreEXT(NomDuVainqueur)

                TextBox27.Text = NomDuPerdant
                TextBox43.Text = strRecupèreEXT(NomDuPerdant)


            ' Matches 9 and 10 send their winners to TextBox24 or 25 and also to ranking rows 28
            ' or 29; their losers go to rows 30 or 31.
            Case 9
                AfficheFinale = TabLangCur(196)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox24.Text = NomDuVainqueur
                TextBox28.Text = NomDuVainqueur
                TextBox44.Text = strRecupèreEXT(NomDuVainqueur)


                TextBox30.Text = NomDuPerdant
                TextBox46.Text = strRecupèreEXT(NomDuPerdant)

            Case 10
                AfficheFinale = TabLangCur(196)
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox25.Text = NomDuVainqueur
                TextBox29.Text = NomDuVainqueur
                TextBox45.Text = strRecupèreEXT(NomDuVainqueur)

                TextBox31.Text = NomDuPerdant
                TextBox47.Text = strRecupèreEXT(NomDuPerdant)

            Case 5
                ' Matches 5 and 6 leave AfficheFinale unchanged; their losers fill ranking rows 32
                ' or 33.
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox20.Text = NomDuVainqueur
                TextBox32.Text = NomDuPerdant
                TextBox48.Text = strRecupèreEXT(NomDuPerdant)

            Case 6
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)
                TextBox22.Text = NomDuVainqueur
                TextBox33.Text = NomDuPerdant
                TextBox49.Text = strRecupèreEXT(NomDuPerdant)

            Case Else
                LanceMatchINT(lbNoDuMatch, Me, TABINT8AvanceText)

        End Select

        ' Runs after every label click, so each match result is persisted immediately.
        RangeDonDansTABINT8Rresults(lbNoDuMatch)

    End Sub

    ''' <summary>
    ''' Returns the suffix-box text of the first entrant among TextBox1..8 whose text equals Nm, or
    ''' an empty string when none matches. If two entrants share a name, the first one's suffix is
    ''' returned.
    ''' </summary>
    Private Function strRecupèreEXT(ByVal Nm As String) As String
        Dim PosI As Integer = 0
        For PosI = 1 To 8
            If RenvoieCtrlTEXT(PosI, Me).Text = Nm Then
                Return RenvoieCtrlTEXT(PosI + PlusPourIDCol1, Me).Text
            End If
        Next
        Return ""
    End Function

#Region "Boutons-Télécoms(Print),RencontreEnRéseau,Loupe3,Annotations"
    Private Sub PictPrintIcon_Click(sender As Object, e As EventArgs) Handles PictPrintIcon.Click
        Cursor.Current = Cursors.WaitCursor
        Dim i As Integer
        Dim TabCap(0) As String
        i = 0
        ' TabCap is 1-based like the box numbers; index 0 stays empty.
        For i = 1 To 64
            ReDim Preserve TabCap(i)
            TabCap(i) = RenvoieCtrlTEXT(i, Me).Text
        Next

        ' The first true case wins: OpenOffice unless boolForceWord is set, otherwise Word,
        ' otherwise a message box.
        Select Case True
            Case boolIsInstalledOOo() And Not boolForceWord
                AfficheTABOOo(TabCap, 8)
            Case boolIsInstalledWord()
                AfficheTABWORD(TabCap, 8)
            Case Else
                MsgBox("Open Office and MS Word missing!")
        End Select
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ButRéseau_Click(sender As Object, e As EventArgs) Handles ButRéseau.Click
        ' Does nothing unless the form was opened in network mode; after BoutNetW, the form is
        ' reloaded from gTab.
        If Not OuvertEnRéseau Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        FrmTempPublic2.BoutNetW()
        FormTABINT8_Load(sender, e)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub LabRGC_MouseDown(sender As Object, e As MouseEventArgs) Handles LabRGC.MouseDown

        ' gTab(5) selects the print routine: "1" uses ImprR, while "3" or "4" uses ImprRjujitsu.
        ' Results are first copied into TabTemp so RestorePanel can put them back after printing,
        ' and only a left-button press prints.
        If gTab(5) = "1" Then
            Dim i, j, iLenMin1, jLenMin1 As Integer
            iLenMin1 = UBound(TABINT8Rresults, 1)
            jLenMin1 = UBound(TABINT8Rresults, 2)
            ReDim TabTemp(iLenMin1, jLenMin1)
            For i = 0 To iLenMin1
                For j = 0 To jLenMin1
                    TabTemp(i, j) = TABINT8Rresults(i, j)
                Next
            Next

            If sender.MouseButtons = MouseButtons.Left Then
                ImprR(Me, TABINT8AvanceText, Me, TABINT8AvanceText)
                RestorePanel(Me, TABINT8AvanceText, TabTemp, TABINT8Rresults, Me, TABINT8AvanceText)
            End If
        End If

        If gTab(5) = "3" Or gTab(5) = "4" Then
            Dim i, j, iLenMin1, jLenMin1 As Integer
            iLenMin1 = UBound(TABINT8Rresults, 1)
            jLenMin1 = UBound(TABINT8Rresults, 2)
            ReDim TabTemp(iLenMin1, jLenMin1)
            For i = 0 To iLenMin1
                For j = 0 To jLenMin1
                    TabTemp(i, j) = TABINT8Rresults(i, j)
                Next
            Next

            If sender.MouseButtons = MouseButtons.Left Then
                ImprRjujitsu(Me, TABINT8AvanceText, Me, TABINT8AvanceText)
                RestorePanel(Me, TABINT8AvanceText, TabTemp, TABINT8Rresults, Me, TABINT8AvanceText)
            End If
        End If
    End Sub

#End Region

End Class
