' Runs the central panel of a tournament bracket whose two outer sections are the FormTABINT128A
' and FormTABINT128B halves, with all state kept in the shared gTab array. Load gathers the
' TextBoxes of all three forms into TabCtrls128 and TabCtrls128MAB, reads match results from
' gTab(900) onward into TABINT128Rresults, and restores the tagged boxes from gTab(266) onward.
' Clicking a match label runs LanceMatchINT128 and copies the winner and loser names into boxes.
' It then stores the result, then the panel, then the gTab file; closing the form saves the panel
' and file again. The print icon fills a document template through OpenOffice UNO automation, or
' uses Word when OpenOffice is absent or bypassed.
Imports System.Drawing.Printing
Public Class FormTABINT128
    ''' <summary>
    ''' Each row pairs a source box number with a destination box number for double-click copying,
    ''' e.g. {11, 14} copies TextBox11 into TextBox14; first-column values are all distinct, so a
    ''' box matches at most one row.
    ''' </summary>
    Dim TbDestDuDblClic(,) As Integer = {{9, 13}, {10, 13}, {11, 14}, {12, 14}, {13, 15}, {14, 15}, {16, 20}, {17, 20}, {18, 22}, {19, 22}, {20, 24}, {21, 24}, {22, 25}, {23, 25}}
    Dim frmTab128_A As Object = New FormTABINT128A
    Dim frmTab128_B As Object = New FormTABINT128B
    Dim idd As Integer = 0
    ''' <summary>
    ''' Writes the panel into gTab before SavegTabDnsFich so the file receives the final box
    ''' contents.
    ''' </summary>
    Private Sub FormTABINT128_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SauvePanelTABINT128()
        Moduletestparam.SavegTabDnsFich()
    End Sub
    Private Sub FormTABINT128_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                Close()
            Case Keys.F9
                ' F9 toggles the magnifier: with none open, a new one is shown modally and
                ' disposed when its dialog returns; otherwise the existing one is closed and
                ' disposed.
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select
    End Sub
    Private Sub FormTABINT128_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctrl As Control
        Dim i, j, iii, sx, sy, PosPictPrintIconX As Integer
        FormTABINT128A.Hide()
        ' The width test gates AjusteAffichage128 for each half; EffaceCTRLTEXTES then runs on the
        ' half before its boxes are collected.
        If FormTABINT128A.ButtonTABPRINCIPAL.Width = 126 Then AjusteAffichage128(FormTABINT128A)
        EffaceCTRLTEXTES(FormTABINT128A)
        FormTABINT128B.Hide()
        If FormTABINT128B.ButtonTABPRINCIPAL.Width = 126 Then AjusteAffichage128(FormTABINT128B)
        EffaceCTRLTEXTES(FormTABINT128B)
        Me.Hide()
        ' TabCtrls128 holds only this form's TextBoxes, indexed from 0 in Controls order.
        j = -1
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Then
                j = j + 1
                ReDim Preserve TabCtrls128(j)
                TabCtrls128(j) = ctrl
            End If
        Next ctrl
        ' j restarts once and keeps counting through this form, then FormTABINT128A, then
        ' FormTABINT128B, so TabCtrls128MAB and TabCtrls128MABNoms share indices: entry k of the
        ' names array is the name of control k.
        j = -1
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Then
                j = j + 1
                ReDim Preserve TabCtrls128MAB(j)
                TabCtrls128MAB(j) = ctrl
                ReDim Preserve TabCtrls128MABNoms(j)
                TabCtrls128MABNoms(j) = ctrl.Name
            End If
        Next ctrl
        For Each ctrl In FormTABINT128A.Controls
            If TypeOf ctrl Is TextBox Then
                j = j + 1
                ReDim Preserve TabCtrls128MAB(j)
                TabCtrls128MAB(j) = ctrl
                ReDim Preserve TabCtrls128MABNoms(j)
                TabCtrls128MABNoms(j) = ctrl.Name
            End If
        Next ctrl
        For Each ctrl In FormTABINT128B.Controls
            If TypeOf ctrl Is TextBox Then
                j = j + 1
                ReDim Preserve TabCtrls128MAB(j)
                TabCtrls128MAB(j) = ctrl
                ReDim Preserve TabCtrls128MABNoms(j)
                TabCtrls128MABNoms(j) = ctrl.Name
            End If
        Next ctrl
        ' The icon size is captured before AjusteAffichage128(Me) can change the layout, then
        ' reapplied to the icon and to ButRéseau afterwards.
        sx = PictPrintIcon.Width
        sy = PictPrintIcon.Height
        TextBox9.Focus()
        TextBox9.SelectionStart = 1
        TextBox9.SelectionLength = 0
        If TextBox9.Width = 223 Then AjusteAffichage128(Me)
        ' Right-aligns both buttons with TextBox64: with Left 800, Width 150 and an icon 32 wide,
        ' PosPictPrintIconX is 950 and both Lefts become 918.
        PosPictPrintIconX = TextBox64.Left + TextBox64.Width
        iii = PosPictPrintIconX - sx
        PictPrintIcon.Width = sx
        PictPrintIcon.Height = sy
        ButRéseau.Width = sx
        ButRéseau.Height = sy
        PictPrintIcon.Left = iii
        ButRéseau.Left = iii
        ' Boxes are cleared before the saved panel is restored into them, so boxes with no saved
        ' entry end up empty.
        EffaceCTRLTEXTES(Me)
        '*****TABINT128Rresults*****
        j = 0
        ' i takes 900, 904, …, 1420, which is 131 iterations filling rows 0 to 130; row r receives
        ' gTab(900 + 4r) to gTab(903 + 4r), and the last row reads gTab(1420) to gTab(1423). Row r
        ' is the row RangeDonDansTABINT128Rresults uses for match r + 1.
        For i = 900 To 1423 Step +4
            TABINT128Rresults(j, 0) = gTab(i)
            TABINT128Rresults(j, 1) = gTab(i + 1)
            TABINT128Rresults(j, 2) = gTab(i + 2)
            TABINT128Rresults(j, 3) = gTab(i + 3)
            j = j + 1
        Next i
        AffichePanelEnregistrésTABINT128()
        TextBox61.Text = Title
        TextBox63.Text = NomCat
        TextBox62.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4))
        ' Str puts a leading space before a positive number, so 128 competitors display as "Nb=
        ' 128".
        TextBox64.Text = "Nb=" & Str(nConcurrents)
        ' Showing and hiding each half makes its Load run now, while both stay invisible until
        ' MontreMoitié opens them.
        FormTABINT128A.Show()
        FormTABINT128A.Hide()
        FormTABINT128B.Show()
        FormTABINT128B.Hide()
        Me.Show()
        TextBox9.Focus()
        TextBox9.SelectionLength = 0
    End Sub
    ''' <summary>
    ''' The number taken from the sender's name by SeulsLeschiffres selects the row, e.g.
    ''' double-clicking TextBox11 copies its text into TextBox14. TextBox15 is wired here but has no
    ''' row, so double-clicking it changes nothing.
    ''' </summary>
    Private Sub TextBox9_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick
        Dim j, i As Integer
        For j = 0 To UBound(TbDestDuDblClic, 1)
            If TbDestDuDblClic(j, 0) = SeulsLeschiffres(sender.name) Then RenvoieCtrlTEXT(TbDestDuDblClic(j, 1), Me).Text = sender.text
        Next j

    End Sub
    ''' <summary>
    ''' The number taken from the label's name is the match number, 125 to 131, and every label
    ''' wired here has a Case. LanceMatchINT128 leaves its outcome in NomDuVainqueur and
    ''' NomDuPerdant, which are read only after it returns.
    ''' </summary>
    Private Sub Lab1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab127.Click, Lab129.Click, Lab130.Click, Lab131.Click, Lab126.Click, Lab125.Click, Lab128.Click
        Dim NoMatch As Integer
        NoMatch = SeulsLeschiffres(sender.name)
        Select Case NoMatch
            ' TextBox26 to TextBox33 and their companions TextBox42 to TextBox49 are the eight
            ' pairs that SauvePanelTABINT128 joins into gTab(1500) to gTab(1507); matches 131,
            ' 129, 130, 125 and 126 fill them.
            Case 131
                AfficheFinale = TabLangCur(193)
                LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
                TextBox15.Text = NomDuVainqueur
                TextBox26.Text = NomDuVainqueur
                TextBox42.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuVainqueur)
                TextBox27.Text = NomDuPerdant
                TextBox43.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuPerdant)
            Case 127
                AfficheFinale = TabLangCur(194)
                LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
                TextBox13.Text = NomDuVainqueur
                TextBox23.Text = NomDuPerdant
            Case 128
                AfficheFinale = TabLangCur(194)
                LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
                TextBox14.Text = NomDuVainqueur
                TextBox21.Text = NomDuPerdant
            Case 129
                AfficheFinale = TabLangCur(196)
                LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
                TextBox24.Text = NomDuVainqueur
                TextBox28.Text = NomDuVainqueur
                TextBox44.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuVainqueur)
                TextBox30.Text = NomDuPerdant
                TextBox46.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuPerdant)
            Case 130
                AfficheFinale = TabLangCur(196)
                LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
                TextBox25.Text = NomDuVainqueur
                TextBox29.Text = NomDuVainqueur
                TextBox45.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuVainqueur)
                TextBox31.Text = NomDuPerdant
                TextBox47.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuPerdant)
            ' Matches 125 and 126 leave AfficheFinale as it was before the click.
            Case 125
                LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
                TextBox20.Text = NomDuVainqueur
                TextBox32.Text = NomDuPerdant
                TextBox48.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuPerdant)
            Case 126
                LanceMatchINT128(NoMatch, Me, Me, TABINT128AvanceText)
                TextBox22.Text = NomDuVainqueur
                TextBox33.Text = NomDuPerdant
                TextBox49.Text = str_Récupère_EXT_Dans_ENREG_frmName_strNom(Me.Name, NomDuPerdant)
        End Select
        ' Runs after the Select so every match, whatever its Case, records its result and saves.
        RangeDonDansTABINT128Rresults(NoMatch)

    End Sub
    Private Sub ButtonTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTab_A.Click
        MontreMoitié(FormTABINT128A)
    End Sub
    Private Sub ButtonTab_B_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTab_B.Click
        MontreMoitié(FormTABINT128B)
    End Sub
    ''' <summary>
    ''' Only the two halves are passed here; after the dialog, anything other than FormTABINT128A
    ''' gets FormTABINT128B's panel save.
    ''' </summary>
    Private Sub MontreMoitié(ByVal Moitié As Form)
        ' Mono remontre à l'état normal une form cachée puis remontrée : la moitié prend tout l'écran.
        Moitié.WindowState = FormWindowState.Normal : Moitié.StartPosition = FormStartPosition.Manual : Moitié.Bounds = Screen.PrimaryScreen.WorkingArea
        ' Mono rend désactivée une form déjà montrée puis cachée (ce Load la montre et la cache, un dialogue ouvert entre-temps la désactive) : ShowDialog la refuserait.
        Moitié.Enabled = True
        Moitié.ShowDialog(Me)
        ' Shown again, the half runs its Load under Mono, which restores its panel from gTab: the panel goes there whichever way the half was left.
        If Moitié Is FormTABINT128A Then FormTABINT128A.SauvePanelTABINT128A() Else FormTABINT128B.SauvePanelTABINT128B()
        ' Mono laisse cette form désactivée quand le dialogue se termine par Hide (bouton Tableau principal, Echap).
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Row NoMatch - 1 receives red name, white name, winner and a score such as "21 / 15" (winner
    ''' first). Results are stored in gTab before the panel, and the file is written last, so it
    ''' contains both.
    ''' </summary>
    Private Sub RangeDonDansTABINT128Rresults(ByVal NoMatch As Integer)
        TABINT128Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT128Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT128Rresults(NoMatch - 1, 2) = NomDuVainqueur
        TABINT128Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsTABINT128DsgTab()
        SauvePanelTABINT128()
        Moduletestparam.SavegTabDnsFich()
    End Sub
    Private Sub AffichePanelEnregistrésTABINT128()
        Dim TTAABB() As String
        Dim i As Integer
        ' Reads back slots 266 to 314, the 49 entries written by SauvePanelTABINT128 as
        ' "Name$Text".
        For i = 266 To 314
            TTAABB = Split(gTab(i), "$")
            ' Slots with no "$" are skipped; only the part after the first "$" becomes the text,
            ' so any later "$" and what follows are dropped.
            If UBound(TTAABB) > 0 Then
                If Trim(TTAABB(0)) = "TextBox9" Then
                    i = i
                End If
                ' The box is looked up in Controls by the saved name, so the saved order does not
                ' need to match the current Controls order.
                Controls(Trim(TTAABB(0))).Text = TTAABB(1)
            End If
        Next i
    End Sub
    Private Sub SauvePanelTABINT128()
        Dim i As Integer = -1
        Dim txtBoxTexte As String
        Dim txtBoxNom As String
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            ' Len of a Nothing Tag is 0, so untagged boxes are skipped; tagged boxes fill
            ' gTab(266) upward in Controls order, and only the first 49 fall within what
            ' AffichePanelEnregistrésTABINT128 reads back.
            If TypeOf ctrl Is TextBox And Len(ctrl.Tag) > 0 Then
                i = i + 1
                txtBoxNom = ctrl.Name
                txtBoxTexte = ctrl.Text
                gTab(266 + i) = txtBoxNom & "$" & txtBoxTexte
            End If
        Next ctrl
        ' Each entry joins a name with its companion box, e.g. "Name-XX"; an empty companion
        ' leaves a trailing "-".
        gTab(1500) = TextBox26.Text & "-" & TextBox42.Text
        gTab(1501) = TextBox27.Text & "-" & TextBox43.Text
        gTab(1502) = TextBox28.Text & "-" & TextBox44.Text
        gTab(1503) = TextBox29.Text & "-" & TextBox45.Text
        gTab(1504) = TextBox30.Text & "-" & TextBox46.Text
        gTab(1505) = TextBox31.Text & "-" & TextBox47.Text
        gTab(1506) = TextBox32.Text & "-" & TextBox48.Text
        gTab(1507) = TextBox33.Text & "-" & TextBox49.Text
        ' Runs after gTab is updated, so BoutNetW sees the new panel contents.
        If RemoteActif Then FrmTempPublic2.BoutNetW()
    End Sub
    Private Sub PictPrintIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictPrintIcon.Click
        Cursor.Current = Cursors.WaitCursor
        ' Select Case True takes the first Case that evaluates to True: OpenOffice when it is
        ' installed and Word is not forced, otherwise Word if installed, otherwise a message.
        Dim iOoo As Boolean = True
        Select Case iOoo
            Case boolIsInstalledOOo() And Not boolForceWord
                AfficheTAB128OOo()
            Case boolIsInstalledWord()
                AfficheTABWORD128()
            Case Else
                MsgBox("Open Office and MS Word missing!")
        End Select
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Looks the frame up by its UNO name and returns its current text.
    ''' </summary>
    Private Function RenvoieFrameDontLeNameEst_Ch(ByVal Doc As Object, ByVal Ch As String)
        Dim Frame
        Frame = Doc.TextFrames(Ch)
        Return Frame.getString
    End Function
    ''' <summary>
    ''' Scans the frames in index order and returns the first one whose text equals Ch exactly, or
    ''' Nothing when none does.
    ''' </summary>
    Private Function RenvoieFrameDontLeTexteEst_Ch(ByVal Doc As Object, ByVal Ch As String)
        Dim i As Integer = 0
        Dim Frame
        Dim iNbFrames As Integer = Doc.TextFrames.Count - 1
        For i = 0 To iNbFrames
            Frame = Doc.TextFrames.GetbyIndex(i)
            If Frame.string = Ch Then
                Return Frame
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Maps a frame's text, as it was when AfficheTAB128OOo read the template, to that frame's
    ''' name; returns the first match, or "" when none matches. tabFramesTextes must already be
    ''' filled by AfficheTAB128OOo.
    ''' </summary>
    Private Function NameFrameFromTexte(ByVal Texte As String) As String
        Dim i As Integer
        For i = 0 To UBound(tabFramesTextes)
            If tabFramesTextes(i) = Texte Then
                Return tabFramesNoms(i)
            End If
        Next
        Return ""
    End Function
    Private Sub AfficheTAB128OOo()
        Dim i As Integer
        Dim asPropertyValues() As Object
        Dim oDoc
        Dim SourceFile As String
        Dim ctrl As Control
        Dim iLarg As Integer = 250
        Dim iHaut As Integer = 300
        Dim iLarg_F As Integer = 300
        Dim iHaut_F As Integer = 350
        Dim iNoFrame As Integer
        Dim nameftbxtab As String
        Dim tabElementNames() As Object

        Try
            ' On success the serviceManager and Desktop objects are kept in shared variables; any
            ' failure to create them ends the print with a message.
            serviceManager = CreateObject("com.sun.star.serviceManager")
            Desktop = serviceManager.createInstance("com.sun.star.frame.Desktop")
        Catch
            MsgBox("Open Office missing!")
            Exit Sub
        End Try
        SourceFile = My.Application.Info.DirectoryPath & "\Tables"
        iNoFrame = 0
        Try
            If Not My.Computer.FileSystem.FileExists(SourceFile & "\DocTab128.odt") Then
                MsgBox(TabLangCur(224) & SourceFile & "\DocTab128.odt")
                Exit Sub
            Else
                SourceFile = SourceFile & "\DocTab128.odt"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        SourceFile = "file:///" & SourceFile
        SourceFile = Replace(SourceFile, "\", "/")
        asPropertyValues = New Object() {}
        ' "_blank" opens the template in a new frame; its window is hidden while the frames are
        ' filled and shown at the end.
        oDoc = Desktop.loadComponentFromURL(SourceFile, "_blank", 0, asPropertyValues)
        oDoc.getCurrentController.getFrame.getContainerWindow.setVisible(False)
        'Reconstruction des noms et textes des Cadres de texte:
        Dim iii As Integer = -1
        ' Records each frame's name and template text before anything is written. Later lookups by
        ' tag therefore match the template placeholders, not text already inserted.
        For i = 0 To oDoc.TextFrames.Count - 1
            tabElementNames = oDoc.TextFrames.ElementNames
            If tabElementNames(i) IsNot Nothing Then
                Frame = oDoc.TextFrames.GetbyIndex(i)
                iii = iii + 1
                ReDim Preserve tabFramesNoms(iii)
                ReDim Preserve tabFramesTextes(iii)
                tabFramesNoms(iii) = Frame.Name
                tabFramesTextes(iii) = Frame.string
            End If
        Next i
        '************************************
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Then
                'Remplissage textbox
                If Len(ctrl.Tag) > 0 Then
                    nameftbxtab = ctrl.Tag
                    Select Case nameftbxtab
                        Case "Big279", "Big280", "Big281", "Big282", "Big283", "Big284", "Big285", "Big286", _
                             "Big295", "Big296", "Big301", "Big302", "Big297", "Big298", "Big307", "Big303", _
                             "Big299", "Big300", "Big254", "Big293", "Big294"
                            ' Image boxes get text cut to 20 characters plus the image from
                            ' strPathPays2lettres; other boxes get text cut to 16 characters.
                            Insère_IMage_Et_TEXteOOo(oDoc, strPathPays2lettres(str_EXT_De_ChName_Dans_ENREG(ctrl.Text)), Mid(ctrl.Text, 1, 20), ctrl.Tag, iLarg_F, iHaut_F)
                        Case "Big278" 'TextBox9
                            Insère_IMage_Et_TEXteOOo(oDoc, strPathPays2lettres(str_EXT_De_ChName_Dans_ENREG(ctrl.Text)), Mid(ctrl.Text, 1, 20), ctrl.Tag, iLarg_F, iHaut_F)
                            ' For these four boxes, the value from str_EXT_De_ChName_Dans_ENREG is
                            ' also written into a second frame whose placeholder is Big308 to
                            ' Big311.
                            oDoc.TextFrames.getByName(NameFrameFromTexte("Big308")).string = str_EXT_De_ChName_Dans_ENREG(ctrl.Text)
                        Case "Big290"  'TextBox10
                            Insère_IMage_Et_TEXteOOo(oDoc, strPathPays2lettres(str_EXT_De_ChName_Dans_ENREG(ctrl.Text)), Mid(ctrl.Text, 1, 20), ctrl.Tag, iLarg_F, iHaut_F)
                            oDoc.TextFrames.getByName(NameFrameFromTexte("Big309")).string = str_EXT_De_ChName_Dans_ENREG(ctrl.Text)
                        Case "Big291"  'TextBox11
                            Insère_IMage_Et_TEXteOOo(oDoc, strPathPays2lettres(str_EXT_De_ChName_Dans_ENREG(ctrl.Text)), Mid(ctrl.Text, 1, 20), ctrl.Tag, iLarg_F, iHaut_F)
                            oDoc.TextFrames.getByName(NameFrameFromTexte("Big310")).string = str_EXT_De_ChName_Dans_ENREG(ctrl.Text)
                        Case "Big292"  'TextBox12
                            Insère_IMage_Et_TEXteOOo(oDoc, strPathPays2lettres(str_EXT_De_ChName_Dans_ENREG(ctrl.Text)), Mid(ctrl.Text, 1, 20), ctrl.Tag, iLarg_F, iHaut_F)
                            oDoc.TextFrames.getByName(NameFrameFromTexte("Big311")).string = str_EXT_De_ChName_Dans_ENREG(ctrl.Text)
                        Case Else
                            oDoc.TextFrames.getByName(NameFrameFromTexte(ctrl.Tag)).string = Mid(ctrl.Text, 1, 16)
                    End Select
                End If
            End If
        Next ctrl
        ' The halves use the same scheme with the smaller size pair iLarg and iHaut; each half
        ' lists 64 image tags.
        For Each ctrl In FormTABINT128A.Controls
            If TypeOf ctrl Is TextBox Then
                'Remplissage textbox
                If Len(ctrl.Tag) > 0 Then
                    nameftbxtab = ctrl.Tag
                    Select Case nameftbxtab
                        Case "Big189", "Big190", "Big191", "Big192", "Big193", "Big194", "Big195", "Big196", _
                             "Big197", "Big198", "Big199", "Big200", "Big201", "Big202", "Big203", "Big204", _
                             "Big205", "Big206", "Big207", "Big208", "Big209", "Big210", "Big211", "Big212", _
                             "Big213", "Big214", "Big215", "Big216", "Big217", "Big218", "Big219", "Big220", _
                             "Big221", "Big222", "Big223", "Big224", "Big225", "Big226", "Big227", "Big228", _
                             "Big229", "Big230", "Big231", "Big232", "Big233", "Big234", "Big235", "Big236", _
                             "Big237", "Big238", "Big239", "Big240", "Big241", "Big242", "Big243", "Big244", _
                             "Big245", "Big246", "Big247", "Big248", "Big249", "Big250", "Big251", "Big252"
                            Insère_IMage_Et_TEXteOOo(oDoc, strPathPays2lettres(str_EXT_De_ChName_Dans_ENREG(ctrl.Text)), Mid(ctrl.Text, 1, 20), ctrl.Tag, iLarg, iHaut)
                        Case Else
                            oDoc.TextFrames.getByName(NameFrameFromTexte(ctrl.Tag)).string = Mid(ctrl.Text, 1, 16)
                    End Select
                End If
            End If
        Next ctrl
        For Each ctrl In FormTABINT128B.Controls
            If TypeOf ctrl Is TextBox Then
                'Remplissage textbox
                If Len(ctrl.Tag) > 0 Then
                    nameftbxtab = ctrl.Tag
                    Select Case nameftbxtab
                        Case "Big502", "Big503", "Big504", "Big505", "Big506", "Big507", "Big508", "Big509", _
                             "Big510", "Big511", "Big512", "Big513", "Big514", "Big515", "Big516", "Big517", _
                             "Big518", "Big519", "Big520", "Big521", "Big522", "Big523", "Big524", "Big525", _
                             "Big526", "Big527", "Big528", "Big529", "Big530", "Big531", "Big532", "Big533", _
                             "Big534", "Big535", "Big536", "Big537", "Big538", "Big539", "Big540", "Big541", _
                             "Big542", "Big543", "Big544", "Big545", "Big546", "Big547", "Big548", "Big549", _
                             "Big550", "Big551", "Big552", "Big553", "Big554", "Big555", "Big556", "Big557", _
                             "Big558", "Big559", "Big560", "Big561", "Big562", "Big563", "Big564", "Big565"
                            Insère_IMage_Et_TEXteOOo(oDoc, strPathPays2lettres(str_EXT_De_ChName_Dans_ENREG(ctrl.Text)), Mid(ctrl.Text, 1, 20), ctrl.Tag, iLarg, iHaut)
                        Case Else
                            oDoc.TextFrames.getByName(NameFrameFromTexte(ctrl.Tag)).string = Mid(ctrl.Text, 1, 16)
                    End Select
                End If
            End If
        Next ctrl
        oDoc.getCurrentController.getFrame.getContainerWindow.setVisible(True)
    End Sub
    ''' <summary>
    ''' When IM is Nothing, only the text is written. Traced: iLarg_F 300 and iHaut_F 350 arrive
    ''' here as Haut 300 and Larg 350, so InsertImage sets Width 350 and Height 300, in UNO's 1/100
    ''' mm units.
    ''' </summary>
    Private Sub Insère_IMage_Et_TEXteOOo(ByVal Doc As Object, ByVal IM As String, ByVal TEX As String, ByVal NomTBox As String, ByVal Haut As Integer, ByVal Larg As Integer)
        If IM IsNot Nothing Then
            ' The text is written before the image, so the image lands after " " plus the name.
            Doc.TextFrames.getByName(NameFrameFromTexte(NomTBox)).string = " " & TEX
            InsertImage(Doc, Doc.TextFrames.getByName(NameFrameFromTexte(NomTBox)), IM, Larg, Haut)
        Else
            Doc.TextFrames.getByName(NameFrameFromTexte(NomTBox)).string = TEX
        End If
    End Sub
    ''' <summary>
    ''' The graphic object is created by the document and inserted into the frame's own text, not
    ''' the main body.
    ''' </summary>
    Private Sub InsertImage(ByVal Doc As Object, ByVal Frame As Object, ByVal FileGraphPath As String, ByVal Larg As Integer, ByVal Haut As Integer)
        Dim TextContent, Cursor, GraphicObject
        TextContent = Frame.GetText
        GraphicObject = Doc.createInstance("com.sun.star.text.GraphicObject")
        With GraphicObject
            .GraphicURL = "file:///" & FileGraphPath
            .AnchorType = 1
            .Width = Larg
            .Height = Haut
        End With
        ' goToEnd(True) stretches the cursor over the frame's text; with absorb False that text is
        ' kept rather than replaced by the image.
        Cursor = TextContent.createTextCursor
        Cursor.goToEnd(True)
        TextContent.insertTextContent(Cursor, GraphicObject, False)
    End Sub
End Class
